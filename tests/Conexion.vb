' Mono's settings provider reads only the running program's own .config, which a test run has not:
' each class that reaches the database first copies the connection string from the app.config
' copied beside the tests (on the port SQLSERVER_PORT names, as scripts/services.sh does).
Module Conexion
    Sub Preparar()
        Dim puerto As String = If(Environment.GetEnvironmentVariable("SQLSERVER_PORT"), "1433")
        Global.My.MySettings.Default("DB_KayserConnectionString") =
            Configuration.ConfigurationManager.ConnectionStrings("My.MySettings.DB_KayserConnectionString").ConnectionString.Replace(",1433;", "," & puerto & ";")
    End Sub
End Module
