' Stand-in for Microsoft SQL Server (which cannot run here): a console program that loads the
' scripts of db/ into a SQLite database and answers the program's SqlClient over TDS on loopback.
'   mono SqlServer.exe PORT DBFOLDER [DATABASE]
' PORT 0 takes a free port. The line "listening on 127.0.0.1,PORT" says it is ready.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(ByVal args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServer.exe PORT DBFOLDER [DATABASE]")
            Return 2
        End If
        Dim dbFile As String = Path.Combine(Path.GetTempPath(), "sqlserver-standin-" & Process.GetCurrentProcess().Id & ".db")
        If File.Exists(dbFile) Then File.Delete(dbFile)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() File.Delete(dbFile)
        Dim engine As New Engine(dbFile, If(args.Length > 2, args(2), "master"))
        engine.LoadScripts(args(1))

        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1," & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Console.Out.Flush()
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim session As New TdsSession(client, engine)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function
End Module
