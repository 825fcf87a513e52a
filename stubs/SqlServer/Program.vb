' Stand-in for SQL Server: a console program that listens on 127.0.0.1:$SQL_PORT (default 1433), speaks
' enough TDS 7.4 for System.Data.SqlClient and hands every statement to MariaDB on 127.0.0.1:$MARIADB_PORT
' (default 3306, user sa, password standin). Each client connection gets its own MariaDB connection.
' SQL_TRACE=1 prints every statement as MariaDB receives it.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Sub Main()
        Dim port = CInt(If(Environment.GetEnvironmentVariable("SQL_PORT"), "1433"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{port}")
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim t As New Thread(Sub() Call New Session(client).Run()) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Module
