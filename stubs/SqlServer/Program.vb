' Stand-in for SQL Server: listens for TDS on 127.0.0.1 and serves each connection with a TdsSession.
' Usage: SqlServerStandIn --data DIR [--port 1433]. Each database is one SQLite file in DIR.
Imports System.Net
Imports System.Net.Sockets

Module Program

    Function Main(ByVal args As String()) As Integer
        Dim dataFolder As String = Nothing
        Dim port As Integer = 1433
        For i As Integer = 0 To args.Length - 2
            If args(i) = "--data" Then dataFolder = args(i + 1)
            If args(i) = "--port" Then port = Integer.Parse(args(i + 1))
        Next
        If dataFolder Is Nothing Then
            Console.Error.WriteLine("usage: SqlServerStandIn --data DIR [--port 1433]")
            Return 2
        End If
        IO.Directory.CreateDirectory(dataFolder)
        Dim databases As New Databases(IO.Path.GetFullPath(dataFolder), IO.Path.Combine(AppContext.BaseDirectory, "SimplyHomeDB.sql"))

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data in " & dataFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Threading.Thread(Sub() Call New TdsSession(client, databases).Run())
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

End Module
