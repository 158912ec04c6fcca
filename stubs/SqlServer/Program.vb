''' <summary>
''' Stands in for Microsoft SQL Server: a small TDS server on 127.0.0.1 that keeps its data in a
''' SQLite file (through Mono.Data.Sqlite) and speaks only as much TDS as Mono's SqlClient needs.
''' Usage: SqlServer.exe --port 14330 --database run/passwords.db [--script file.sql ...]
''' </summary>
Module Program
    Sub Main(args As String())
        Dim port = 14330, file = "passwords.db", scripts As New List(Of String)
        For i = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--database" : file = args(i + 1)
                Case "--script" : scripts.Add(args(i + 1))
            End Select
        Next
        Dim db As New Database(file)
        For Each script In scripts
            db.RunScript(IO.File.ReadAllText(script))
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient(), db)
            Dim thread As New Threading.Thread(AddressOf session.Run) With {.IsBackground = True}
            thread.Start()
        Loop
    End Sub
End Module
