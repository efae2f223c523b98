' SQL Server stand-in for BimeVB: entry point of the test stand-in (not a real server).
' Usage: dotnet SqlServer.dll PORT DATABASE_FILE SCHEMA_SQL_FILE
' Listens on 127.0.0.1:PORT and serves each TDS client connection on its own thread.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: SqlServer PORT DATABASE_FILE SCHEMA_SQL_FILE")
            Return 2
        End If
        Dim port = Integer.Parse(args(0))
        Dim db As New Database(args(1), args(2))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on " & port)
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, db)
            Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function
End Module
