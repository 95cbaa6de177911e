Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The server stand-in (stubs/RestaurantServer) started on a free port with a fresh database, and
''' the program's service client pointed at it.
''' </summary>
Friend Class Server
    Implements IDisposable

    Public ReadOnly Url As String
    Private ReadOnly database As String
    Private ReadOnly proces As Process
    ''' <summary>
    ''' Each instance gets its own temporary folder, so every server starts with a database of its
    ''' own; Dispose deletes the folder.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "zalvofen-server-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Binding to port 0 lets the system pick a free port, which is read back and then released
        ' for the server to take.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test binaries' directory until it reaches one that holds the stubs
        ' folder.
        Do Until Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim exe As String = Path.Combine(root, "stubs", "RestaurantServer", "bin", "Debug", "net48", "RestaurantServer.exe")
        database = Path.Combine(folder, "restaurant.db")
        ' Mono runs the server with the quoted executable path, the port, and the quoted database
        ' path.
        Dim info As New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}""", exe, port, database))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        proces = Process.Start(info)
        ' Blocks until the server writes its first line; a line with "listening" means it is ready
        ' for requests.
        Dim line As String = proces.StandardOutput.ReadLine()
        If line Is Nothing OrElse Not line.Contains("listening") Then Throw New Exception("the server stand-in did not start: " & line)
        Url = String.Format("http://127.0.0.1:{0}/briviniarestaurant", port)
        Global.ZalvoFen.StartModule.soapdata.Url = Url
    End Sub

    ''' <summary>Changes the server's data where no operation of the client can.</summary>
    Public Sub Sql(ByVal statement As String)
        ' Opens the same database file the server uses, with a new connection for each statement.
        Using db As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & database)
            db.Open()
            Using cmd As Mono.Data.Sqlite.SqliteCommand = db.CreateCommand()
                cmd.CommandText = statement
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not proces.HasExited Then proces.Kill()
        ' Waiting for the exit before deleting the folder lets the process release the database
        ' file first.
        proces.WaitForExit()
        Directory.Delete(folder, True)
    End Sub

End Class
