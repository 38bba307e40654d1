' Stand-in for Microsoft SQL Server, which can't be had here: a small TDS 7.4 server that listens
' on 127.0.0.1 and runs each statement it receives in a SQLite database file through
' Mono.Data.Sqlite. It is not the real server; it knows only what SmartEstate sends.
'
' Usage: mono SqlServer.exe PORT DATABASE-FILE [T-SQL-SCHEMA-FILE]
' A new database file is made from the schema file.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Sub Main(ByVal args() As String)
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServer PORT DATABASE-FILE [T-SQL-SCHEMA-FILE]")
            Environment.Exit(2)
        End If
        Dim engine As New SqliteEngine(args(1), If(args.Length > 2, args(2), Nothing))
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0) & ", database " & args(1))
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, engine)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

End Module
