Imports System.Net
Imports System.Net.Sockets

''' <summary>Starts the SQL Server stand-in on a free port with a new database file of its own
''' and points SmartEstate's connection string at it; Dispose stops it.</summary>
Public Class SqlServerStandIn
    Implements IDisposable

    Private ReadOnly _process As Process
    Private ReadOnly _database As String
    Public ReadOnly ConnectionString As String

    Public Sub New()
        Dim folder As String = IO.Path.GetDirectoryName(GetType(SqlServerStandIn).Assembly.Location)
        ' Port 0 lets the operating system pick a free port. The probe listener is stopped so the
        ' server process can bind that port.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        ' A uniquely named database file in the temp folder, so runs never share data.
        _database = IO.Path.Combine(IO.Path.GetTempPath(), "smartestate-test-" & Guid.NewGuid().ToString("N") & ".db")
        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=SmartEstate;User ID=SmartEstate;Password=SmartEstate"
        ' Set before any form or table adapter reads the connection string.
        SmartEstate.My.MySettings.Default("SmartEstateConnectionString") = ConnectionString
        Dim start As New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""", IO.Path.Combine(folder, "SqlServer.exe"), port, _database, IO.Path.Combine(folder, "SmartEstate.sql")))
        start.UseShellExecute = False
        ' Output is redirected and read asynchronously so the child process never blocks on a full
        ' pipe.
        start.RedirectStandardOutput = True
        start.RedirectStandardError = True
        _process = Process.Start(start)
        _process.BeginOutputReadLine()
        _process.BeginErrorReadLine()
        ' Tries to connect every 100 ms for up to 30 seconds. On timeout the process is stopped
        ' and the file deleted before the socket error is rethrown.
        Dim deadline As DateTime = DateTime.Now.AddSeconds(30)
        Do
            Try
                Using client As New TcpClient("127.0.0.1", port)
                End Using
                Exit Do
            Catch ex As SocketException
                If DateTime.Now > deadline Then
                    Dispose()
                    Throw
                End If
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The process is killed if it is still running and waited on, so the database file is
        ' released before it is deleted.
        If Not _process.HasExited Then _process.Kill()
        _process.WaitForExit()
        IO.File.Delete(_database)
    End Sub
End Class
