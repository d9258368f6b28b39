''' <summary>
''' Exposes one read-only, application-scoped connection string through a single synchronized shared
''' instance; without a configured value, the attribute's default is returned.
''' </summary>
Friend NotInheritable Class Settings
    Inherits ApplicationSettingsBase

    Public Shared ReadOnly Property [Default] As Settings = CType(Synchronized(New Settings()), Settings)

    <ApplicationScopedSetting(), DefaultSettingValue("Host=localhost;Username=postgres;Database=postgres")>
    Public ReadOnly Property ConnectionString() As String
        Get
            Return CType(Me("ConnectionString"), String)
        End Get
    End Property
End Class
