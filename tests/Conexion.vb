' Mono's settings provider reads only the running program's own .config, which a test run has not:
' each class that reaches the database first copies the connection string from the app.config
' copied beside the tests (on the port SQLSERVER_PORT names, as scripts/services.sh does).
Module Conexion
    Sub Preparar()
        Dim puerto As String = If(Environment.GetEnvironmentVariable("SQLSERVER_PORT"), "1433")
        Global.My.MySettings.Default("DB_KayserConnectionString") =
            Configuration.ConfigurationManager.ConnectionStrings("My.MySettings.DB_KayserConnectionString").ConnectionString.Replace(",1433;", "," & puerto & ";")
    End Sub

    ' Connections held open to the SQL Server stand-in: a connection closed goes back to the pool and is taken
    ' again, so a job that leaves one open holds one more each time it runs.
    Function ConexionesAbiertas() As Integer
        Dim puerto = CInt(If(Environment.GetEnvironmentVariable("SQLSERVER_PORT"), "1433"))
        Return Net.NetworkInformation.IPGlobalProperties.GetIPGlobalProperties().GetActiveTcpConnections().
            Count(Function(c) c.RemoteEndPoint.Port = puerto AndAlso c.State = Net.NetworkInformation.TcpState.Established)
    End Function
End Module
