' Stands in for SQL Server: a console program that listens on 127.0.0.1 for Mono's
' System.Data.SqlClient (TDS) and runs the cafe program's SQL on SQLite.
' Usage: dotnet run --project stubs/SqlServer -- [port] [databasefile]
'        (port 1433 and cafedb.db in the current directory when left out)
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        Dim port = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim file = Path.GetFullPath(If(args.Length > 1, args(1), "cafedb.db"))
        SqlRunner.Open(file)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New TdsSession(client).Run()) With {.IsBackground = True}
            t.Start()
        Loop
    End Function
End Module
