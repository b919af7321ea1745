' Stand-in for the SQL Server instance (local)\ACT7, which can't be had here. It answers the
' instance lookup on UDP 1434, speaks TDS on TCP to System.Data.SqlClient, and hands each
' statement on to MariaDB (through MySqlConnector), which does the real work.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    ''' <summary>A setting from the environment variable of that name, else its default.</summary>
    Function Setting(name As String, defaultValue As String) As String
        Dim value = Environment.GetEnvironmentVariable(name)
        Return If(String.IsNullOrEmpty(value), defaultValue, value)
    End Function

    Sub Main()
        Dim instance = Setting("ACT7_INSTANCE", "ACT7")
        Dim port = CInt(Setting("ACT7_PORT", "1433"))
        Dim mariaHost = Setting("MARIADB_HOST", "localhost")
        Dim mariaPort = CInt(Setting("MARIADB_PORT", "3306"))

        Dim lookup As New Thread(Sub() Browser.Run(instance, port)) With {.IsBackground = True}
        lookup.Start()

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine($"Instance {instance} on 127.0.0.1:{port}, MariaDB at {mariaHost}:{mariaPort}")
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient(), mariaHost, mariaPort)
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

End Module
