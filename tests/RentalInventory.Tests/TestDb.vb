' Starts one local database server process per test run, loads it with the program's schema script
' and gives tests helpers to read and change its data. Start finds the solution folder, reserves a
' port, launches the server and waits for it, then points the program's connection setting at it.
' Scalar and WithoutTable both run their SQL through Query.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts the SQL Server stand-in once per test run on a free port with a fresh database made from the
''' program's schema script, and points the program's connection-string setting at it.
''' </summary>
Public Module TestDb
    Private server As Process

    Public Sub Start()
        ' Later calls return at once, so every test in the process shares one server and one
        ' database file.
        If server IsNot Nothing Then Exit Sub
        Dim root As String = Path.GetDirectoryName(GetType(TestDb).Assembly.Location)
        ' Walks up from the test assembly's folder until it reaches the folder that holds the
        ' solution file.
        While Not File.Exists(Path.Combine(root, "RentalInventory.sln"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        End While
        ' Binding to port 0 makes the system pick a free port; the listener is stopped so the
        ' server can bind that port itself.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        ' The port is part of the file name, so runs on different ports use different files;
        ' deleting it first gives each run an empty database.
        Dim dbFile As String = Path.Combine(Path.GetTempPath(), "drabeDex-test-" & port & ".db")
        File.Delete(dbFile)
        Dim exe As String = Path.Combine(root, "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe")
        Dim schema As String = Path.Combine(root, "src", "Database", "drabeDex.sql")
        Dim log As String = dbFile & ".log"
        ' With exec the server replaces the shell, so this process is the one killed at exit. Its
        ' output goes to the log, e.g. port 5000 gives a log path ending "-5000.db.log".
        Dim psi As New ProcessStartInfo("bash", String.Format("-c 'exec mono ""{0}"" {1} ""{2}"" ""{3}"" > ""{4}"" 2>&1'", exe, port, dbFile, schema, log))
        psi.UseShellExecute = False
        server = Process.Start(psi)
        ' Polls every 100 ms until the log begins with "listening"; if the server exits first, the
        ' log text is thrown.
        While Not File.Exists(log) OrElse Not File.ReadAllText(log).StartsWith("listening")
            If server.HasExited Then Throw New Exception("SQL Server stand-in did not start: " & File.ReadAllText(log))
            Threading.Thread.Sleep(100)
        End While
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                             If Not server.HasExited Then server.Kill()
                                                             ' The prefix match also removes the log and any
                                                             ' other files named after the database file.
                                                             For Each f As String In Directory.GetFiles(Path.GetTempPath(), Path.GetFileName(dbFile) & "*")
                                                                 File.Delete(f)
                                                             Next
                                                         End Sub
        RentalInventory.My.MySettings.Default("drabeDexConnectionString") =
            "Data Source=127.0.0.1," & port & ";Initial Catalog=drabeDex;User ID=sa;Password=drabeDex;Encrypt=False"
    End Sub

    ''' <summary>Runs a query with @p0, @p1 … parameters and returns its rows.</summary>
    Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim table As New DataTable()
        Using con As New SqlConnection(RentalInventory.myConnection)
            Dim cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                ' Values are bound in order as @p0, @p1 and so on; Nothing is sent as DBNull.
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            Call New SqlDataAdapter(cmd).Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>Runs action with the table renamed away, so that the program's statements on it fail as on a database error.</summary>
    Public Sub WithoutTable(ByVal table As String, ByVal action As Action)
        Query("ALTER TABLE " & table & " RENAME TO " & table & "_away")
        Try
            action()
        Finally
            Query("ALTER TABLE " & table & "_away RENAME TO " & table)
        End Try
    End Sub

    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Dim table As DataTable = Query(sql, values)
        ' An empty result gives Nothing; otherwise the first column of the first row is returned.
        If table.Rows.Count = 0 Then Return Nothing
        Return table.Rows(0)(0)
    End Function
End Module
