' Stand-in for SQL Server, which cannot be had here: a console program that listens on a loopback
' port and speaks the part of TDS that SqlClient uses (PRELOGIN without encryption, LOGIN7, SQL
' batches, RPC sp_executesql), handing every statement with its parameters to SQLite in one
' database file.
' Usage: mono SqlServerStandIn.exe PORT DATABASE-FILE
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Sub Main(ByVal args() As String)
        Dim port As Integer = Integer.Parse(args(0))
        Dim database As String = Path.GetFullPath(args(1))
        SQLitePCL.Batteries_V2.Init()
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port.ToString & ", database " & database)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, database)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub
End Module
