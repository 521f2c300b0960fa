Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' Les paramètres de PontBascule : les chaînes de connexion que lisent les TableAdapters
    ''' (app.config, section connectionStrings ; la valeur par défaut est la même base).
    ''' </summary>
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pont_be.db")> _
        Public ReadOnly Property Pont_beConnectionString() As String
            Get
                Return CType(Me("Pont_beConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Pont_be.db")> _
        Public ReadOnly Property Pont_beConnectionString2() As String
            Get
                Return CType(Me("Pont_beConnectionString2"), String)
            End Get
        End Property
    End Class
End Namespace
