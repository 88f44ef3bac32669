' Stand-in for Microsoft SQL Server Express (instance SQLEXPRESS, database TieDyeDb) for TieDye:
' the SQL Browser answer on UDP 127.0.0.1:1434 and TDS 7.4 on TCP 127.0.0.1:<port>, so the
' program's own connection string (Data Source=.\sqlexpress) reaches it unchanged. Storage and SQL
' engine: SQLite (Microsoft.Data.Sqlite); a new data file is created from the schema script.
' Usage: dotnet SqlServer.dll [--db FILE] [--schema FILE] [--port N]
Imports System.Globalization
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program
    Sub Main(args As String())
        Dim dir = AppContext.BaseDirectory
        Dim dbFile = IO.Path.Combine(dir, "TieDyeDb.db"), schema = IO.Path.GetFullPath(IO.Path.Combine(dir, "..", "..", "..", "src", "sql", "TieDyeDb.sql")), port = 14330
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--db" : dbFile = args(i + 1)
                Case "--schema" : schema = args(i + 1)
                Case "--port" : port = CInt(args(i + 1))
            End Select
        Next
        CultureInfo.DefaultThreadCurrentCulture = CultureInfo.InvariantCulture
        CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Try
            Db.Open(dbFile, schema)
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message) : Environment.Exit(1)
        End Try
        Dim tcp As New TcpListener(IPAddress.Loopback, port)
        tcp.Start()
        Try
            Dim udp As New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434))
            Dim answer = Encoding.ASCII.GetBytes("ServerName;" & Dns.GetHostName() & ";InstanceName;SQLEXPRESS;IsClustered;No;Version;15.0.2000.5;tcp;" & port & ";;")
            Dim reply = {CByte(5), CByte(answer.Length And 255), CByte(answer.Length >> 8)}.Concat(answer).ToArray()
            Dim th As New Thread(Sub()
                                     Do
                                         Try
                                             Dim ep As IPEndPoint = Nothing, q = udp.Receive(ep)
                                             Dim inst = Encoding.ASCII.GetString(q, 1, Math.Max(0, q.Length - 1)).TrimEnd(ChrW(0))
                                             If q(0) = 3 OrElse (q(0) = 4 AndAlso inst.ToUpper = "SQLEXPRESS") Then udp.Send(reply, reply.Length, ep)
                                         Catch ex As Exception
                                         End Try
                                     Loop
                                 End Sub) With {.IsBackground = True}
            th.Start()
        Catch ex As SocketException
            Console.Error.WriteLine("UDP 127.0.0.1:1434 is taken: no SQL Browser answer (" & ex.Message & ")")
        End Try
        Console.WriteLine("SQL Server stand-in ready: TDS on 127.0.0.1:" & port & ", instance SQLEXPRESS via UDP 127.0.0.1:1434, data " & dbFile)
        Do
            Dim c = tcp.AcceptTcpClient()
            c.NoDelay = True
            Dim s As New Session(c)
            Dim t As New Thread(AddressOf s.Main) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Module
