Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Upgraded() As Boolean
            Get
                Return CType(Me("Upgraded"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Upgraded") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property MwStProzent() As String
            Get
                Return CType(Me("MwStProzent"), String)
            End Get
            Set(ByVal value As String)
                Me("MwStProzent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property VorderCheck() As Boolean
            Get
                Return CType(Me("VorderCheck"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("VorderCheck") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Lizenz() As String
            Get
                Return CType(Me("Lizenz"), String)
            End Get
            Set(ByVal value As String)
                Me("Lizenz") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartpositionTop() As Integer
            Get
                Return CType(Me("StartpositionTop"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("StartpositionTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartpositionLeft() As Integer
            Get
                Return CType(Me("StartpositionLeft"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("StartpositionLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property AutoUpdate() As Boolean
            Get
                Return CType(Me("AutoUpdate"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoUpdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartKleinTop() As Integer
            Get
                Return CType(Me("StartKleinTop"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("StartKleinTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property StartKleinLeft() As Integer
            Get
                Return CType(Me("StartKleinLeft"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("StartKleinLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property VorderCheckKlein() As Boolean
            Get
                Return CType(Me("VorderCheckKlein"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("VorderCheckKlein") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("|19|7")> _
        Public Property MwStSaetze() As String
            Get
                Return CType(Me("MwStSaetze"), String)
            End Get
            Set(ByVal value As String)
                Me("MwStSaetze") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("http://software.pelbemex-nrw.de/updates/mwst2013_version.txt")> _
        Public ReadOnly Property UpdateUrl() As String
            Get
                Return CType(Me("UpdateUrl"), String)
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.MwSt2013.My.MySettings
            Get
                Return Global.MwSt2013.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
