' Stand-in for SQL Server, used because SQL Server cannot be installed here.
' Usage: mono SqlServer.exe <port> <database-file> <schema.sql>
' Listens on 127.0.0.1:<port> for SqlClient connections (TDS 7.4, no TLS) and runs their SQL on the SQLite file;
' a missing database file is created first by running the schema script.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Mono.Unix
Imports Mono.Unix.Native

Module Program
    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: mono SqlServer.exe <port> <database-file> <schema.sql>")
            Return 2
        End If
        Dim port = CInt(args(0))
        Dim dbFile = IO.Path.GetFullPath(args(1))
        If Not IO.File.Exists(dbFile) Then
            Try
                SqlEngine.CreateDatabase(dbFile, IO.File.ReadAllText(args(2)))
            Catch ex As Exception
                For Each f In {dbFile, dbFile & "-wal", dbFile & "-shm", dbFile & "-journal"}
                    IO.File.Delete(f)
                Next
                Console.Error.WriteLine("schema script failed: " & TdsWriter.Message(ex))
                Return 1
            End Try
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        ' SIGTERM / Ctrl+C: stop listening; Main then returns and the connection threads end with the process.
        Dim stopper As New Thread(Sub()
                                      UnixSignal.WaitAny({New UnixSignal(Signum.SIGTERM), New UnixSignal(Signum.SIGINT)})
                                      listener.Stop()
                                  End Sub)
        stopper.IsBackground = True
        stopper.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)

        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As SocketException
                Exit Do
            Catch ex As ObjectDisposedException
                Exit Do
            End Try
            client.NoDelay = True
            Dim session As New TdsSession(client, dbFile)
            Dim t As New Thread(AddressOf session.Run)
            t.IsBackground = True
            t.Start()
        Loop
        Console.WriteLine("stopped")
        Return 0
    End Function
End Module
