' Stand-in for Microsoft SQL Server, written for this project: the console program. It listens on
' 127.0.0.1 (port 1433 unless told) and serves each TDS connection on a thread of its own; the data
' folder holds one SQLite file per database (see Engine*.vb).
'   mono SqlServer.exe <dataFolder> [port]

Public Module Program
    Public Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: mono SqlServer.exe <dataFolder> [port]")
            Return 2
        End If
        CultureInfo.DefaultThreadCurrentCulture = CultureInfo.InvariantCulture
        Dim folder = Path.GetFullPath(args(0))
        Directory.CreateDirectory(folder)
        Dim port = If(args.Length > 1, Integer.Parse(args(1), CultureInfo.InvariantCulture), 1433)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Dim spid = 50
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            spid += 1
            Dim conn As New TdsConnection(client, folder, spid)
            Dim t As New Thread(AddressOf conn.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function
End Module
