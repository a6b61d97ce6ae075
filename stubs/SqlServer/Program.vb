' Stand-in for Microsoft SQL Server: listens on 127.0.0.1 (port 1433, or the first argument, or
' SQLSERVER_PORT) and serves each SqlClient connection with its own MariaDB connection. MariaDB is
' reached through the connection string in RENVALIO_MARIADB (database comes from each login).
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Namespace SqlServerStandIn
    Module Program
        Sub Main(args As String())
            Dim port = If(args.Length > 0, args(0), If(Environment.GetEnvironmentVariable("SQLSERVER_PORT"), "1433"))
            Dim mariaDb = If(Environment.GetEnvironmentVariable("RENVALIO_MARIADB"), "Server=127.0.0.1;Port=3306;User ID=renvalio;Password=renvalio") &
                ";AllowUserVariables=True;GuidFormat=None;ConvertZeroDateTime=True;IgnoreCommandTransaction=True;DefaultCommandTimeout=0;SslMode=None"
            Dim listener As New TcpListener(IPAddress.Loopback, CInt(port))
            listener.Start()
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
            Do
                Dim client = listener.AcceptTcpClient()
                client.NoDelay = True
                Dim s As New Session(client, mariaDb)
                Dim t As New Thread(AddressOf s.Run) With {.IsBackground = True}
                t.Start()
            Loop
        End Sub
    End Module
End Namespace
