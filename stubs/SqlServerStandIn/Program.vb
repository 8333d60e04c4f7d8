' A small SQL Server stand-in for this machine (SQL Server can't be had here), not a real SQL Server.
' It listens on 127.0.0.1, speaks enough of the TDS protocol for System.Data.SqlClient and keeps the
' data in a SQLite file.
' Usage: dotnet SqlServerStandIn.dll <database file> [port]   (port 1433 by default, 0 for a free one)

Module Program

    Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: dotnet SqlServerStandIn.dll <database file> [port]")
            Return 2
        End If
        Dim file = Path.GetFullPath(args(0))
        Dim port = If(args.Length > 1, Integer.Parse(args(1)), 1433)

        ' A new database file gets the schema script that ships with the program.
        If Not IO.File.Exists(file) Then
            Using db As New Database(file)
                db.RunScript(IO.File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "ABS.sql")))
            End Using
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on port " & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Console.Out.Flush()

        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New TdsSession(client, file).Serve())
            t.IsBackground = True
            t.Start()
        Loop
    End Function

End Module
