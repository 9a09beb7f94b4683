' Stand-in for Microsoft SQL Server, which can't be had here: a console program that listens on
' loopback, speaks as much TDS 7.4 as System.Data.SqlClient needs (TdsSession.vb) and hands the
' SQL work on to SQLite, one file per database (SqlEngine.vb).
'
' mono SqlServer.exe --port 1433 --login USER --password PASSWORD --data DIR --backup DIR --schema FILE
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Function Main(ByVal args As String()) As Integer
        Dim options As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {{"port", "1433"}}
        For i As Integer = 0 To args.Length - 2 Step 2
            options(args(i).TrimStart("-"c)) = args(i + 1)
        Next
        For Each required As String In {"login", "password", "data", "backup", "schema"}
            If Not options.ContainsKey(required) Then
                Console.Error.WriteLine("usage: SqlServer.exe --port 1433 --login USER --password PASSWORD --data DIR --backup DIR --schema FILE")
                Return 2
            End If
        Next
        Dim engine As New SqlEngine(options("data"), options("backup"), options("schema"))
        Dim port As Integer = CInt(options("port"))
        Dim listeners As New List(Of TcpListener)
        For Each address As IPAddress In {IPAddress.Loopback, IPAddress.IPv6Loopback}
            Try
                Dim listener As New TcpListener(address, port)
                listener.Start()
                listeners.Add(listener)
            Catch ex As SocketException
                If address Is IPAddress.Loopback Then Throw
            End Try
        Next
        Console.WriteLine("SQL Server stand-in listening on port " & port)
        For Each listener As TcpListener In listeners
            Dim accepting As New Thread(Sub() Accept(listener, engine, options("login"), options("password"))) With {.IsBackground = listener IsNot listeners(0)}
            accepting.Start()
        Next
        Return 0
    End Function

    Private Sub Accept(ByVal listener As TcpListener, ByVal engine As SqlEngine, ByVal login As String, ByVal password As String)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, engine, login, password)
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

End Module
