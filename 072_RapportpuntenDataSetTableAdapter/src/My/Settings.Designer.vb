Option Strict On
Option Explicit On


Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        ' The database that the report lists: Rapport-w lists the maths results.
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=C:\Cyrono-cd\Databanken\wiskundepunten.sdf")>  _
        Public ReadOnly Property puntenConnectionString() As String
            Get
                Return CType(Me("puntenConnectionString"),String)
            End Get
        End Property
    End Class
End Namespace
