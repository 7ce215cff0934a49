Namespace My

    ''' <summary>
    ''' The program's settings. The TableAdapters of OutreachDatabaseDataSet read their SQL Server
    ''' connection string here.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(),
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=dbserver.example;Initial Catalog=OutReach;Integrated Security=True")>
        Public ReadOnly Property OutreachDatabaseConnectionString() As String
            Get
                Return CType(Me("OutreachDatabaseConnectionString"), String)
            End Get
        End Property
    End Class
End Namespace
