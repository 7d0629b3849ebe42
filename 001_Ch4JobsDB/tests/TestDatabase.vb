' The tests use the database stand-in that this test project's App.config names. Mono's settings provider
' reads only the entry assembly's config, which a test run lacks, so that connection string is handed to
' My.Settings of the assembly under test here.
Friend Module TestDatabase

    Friend Sub UseTestDatabase(ByVal assemblyUnderTest As System.Reflection.Assembly)
        Dim settings As System.Configuration.ApplicationSettingsBase = CType(assemblyUnderTest.GetType("Ch4_Jobs_DB.My.MySettings").GetProperty("Default").GetValue(Nothing, Nothing), System.Configuration.ApplicationSettingsBase)
        settings("PubsConnectionString") = System.Configuration.ConfigurationManager.ConnectionStrings("Ch4_Jobs_DB.My.MySettings.PubsConnectionString").ConnectionString
    End Sub

End Module
