Namespace My

    'Benutzereinstellungen (My.Settings), gespeichert in der user.config des Benutzers.
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property Anfahrt() As Integer
            Get
                Return CType(Me("Anfahrt"), Integer)
            End Get
            Set
                Me("Anfahrt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property Anfahrt25() As Integer
            Get
                Return CType(Me("Anfahrt25"), Integer)
            End Get
            Set
                Me("Anfahrt25") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property Anfahrt50() As Integer
            Get
                Return CType(Me("Anfahrt50"), Integer)
            End Get
            Set
                Me("Anfahrt50") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("50")> _
        Public Property Anfahrt100() As Integer
            Get
                Return CType(Me("Anfahrt100"), Integer)
            End Get
            Set
                Me("Anfahrt100") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("20")> _
        Public Property Serviceeinheit() As Double
            Get
                Return CType(Me("Serviceeinheit"), Double)
            End Get
            Set
                Me("Serviceeinheit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("80")> _
        Public Property Stundenlohn() As Integer
            Get
                Return CType(Me("Stundenlohn"), Integer)
            End Get
            Set
                Me("Stundenlohn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property Securitypaket() As Double
            Get
                Return CType(Me("Securitypaket"), Double)
            End Get
            Set
                Me("Securitypaket") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("80")> _
        Public Property Vorabaustausch() As Integer
            Get
                Return CType(Me("Vorabaustausch"), Integer)
            End Get
            Set
                Me("Vorabaustausch") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("40")> _
        Public Property AnteilErsatzSystemBusiness() As Integer
            Get
                Return CType(Me("AnteilErsatzSystemBusiness"), Integer)
            End Get
            Set
                Me("AnteilErsatzSystemBusiness") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property LaufzeitRabatt() As Integer
            Get
                Return CType(Me("LaufzeitRabatt"), Integer)
            End Get
            Set
                Me("LaufzeitRabatt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Angebotssubventionierung() As Integer
            Get
                Return CType(Me("Angebotssubventionierung"), Integer)
            End Get
            Set
                Me("Angebotssubventionierung") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("36")> _
        Public Property Laufzeit() As Integer
            Get
                Return CType(Me("Laufzeit"), Integer)
            End Get
            Set
                Me("Laufzeit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PLZ() As String
            Get
                Return CType(Me("PLZ"), String)
            End Get
            Set
                Me("PLZ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Firma() As String
            Get
                Return CType(Me("Firma"), String)
            End Get
            Set
                Me("Firma") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Firma2() As String
            Get
                Return CType(Me("Firma2"), String)
            End Get
            Set
                Me("Firma2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Telefon() As String
            Get
                Return CType(Me("Telefon"), String)
            End Get
            Set
                Me("Telefon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Strasse() As String
            Get
                Return CType(Me("Strasse"), String)
            End Get
            Set
                Me("Strasse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Ort() As String
            Get
                Return CType(Me("Ort"), String)
            End Get
            Set
                Me("Ort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property GesamtECO() As String
            Get
                Return CType(Me("GesamtECO"), String)
            End Get
            Set
                Me("GesamtECO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property GesamtSTANDARD() As String
            Get
                Return CType(Me("GesamtSTANDARD"), String)
            End Get
            Set
                Me("GesamtSTANDARD") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property GesamtBUSINESS() As String
            Get
                Return CType(Me("GesamtBUSINESS"), String)
            End Get
            Set
                Me("GesamtBUSINESS") = value
            End Set
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("© 2016")> _
        Public ReadOnly Property COPYRIGHT() As String
            Get
                Return CType(Me("COPYRIGHT"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CheckErsatzECO() As Boolean
            Get
                Return CType(Me("CheckErsatzECO"), Boolean)
            End Get
            Set
                Me("CheckErsatzECO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CheckWEF() As Boolean
            Get
                Return CType(Me("CheckWEF"), Boolean)
            End Get
            Set
                Me("CheckWEF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CheckService247() As Boolean
            Get
                Return CType(Me("CheckService247"), Boolean)
            End Get
            Set
                Me("CheckService247") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property CheckSecurityPaketECO() As Boolean
            Get
                Return CType(Me("CheckSecurityPaketECO"), Boolean)
            End Get
            Set
                Me("CheckSecurityPaketECO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DruckECO() As Boolean
            Get
                Return CType(Me("DruckECO"), Boolean)
            End Get
            Set
                Me("DruckECO") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DruckSTANDARD() As Boolean
            Get
                Return CType(Me("DruckSTANDARD"), Boolean)
            End Get
            Set
                Me("DruckSTANDARD") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property DruckBUSINESS() As Boolean
            Get
                Return CType(Me("DruckBUSINESS"), Boolean)
            End Get
            Set
                Me("DruckBUSINESS") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.SLA_Rechner_V2.My.MySettings
            Get
                Return Global.SLA_Rechner_V2.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
