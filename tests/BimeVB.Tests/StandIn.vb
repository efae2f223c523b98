Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) on a free loopback port with a fresh
''' database, and points the program's connection setting at it.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Private ReadOnly server As Process
    Private ReadOnly databaseFile As String
    Public ReadOnly ConnectionString As String

    Public Sub New()
        ' This is the folder holding the test assembly, taken from its CodeBase URI.
        Dim here = Path.GetDirectoryName(New Uri(GetType(StandIn).Assembly.CodeBase).LocalPath)
        ' The folder above it gives the build configuration, such as Debug for …/bin/Debug/net48.
        ' The server is then loaded from the same configuration.
        Dim configuration = Path.GetFileName(Path.GetDirectoryName(here))
        ' Going five levels up turns root/tests/BimeVB.Tests/bin/Debug/net48 into the repository
        ' root.
        Dim root = Path.GetFullPath(Path.Combine(here, "..", "..", "..", "..", ".."))
        ' Port 0 makes the OS assign a free port. The listener is stopped at once so that the
        ' server can bind that port.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        ' A GUID in the file name gives each fixture its own database file.
        databaseFile = Path.Combine(Path.GetTempPath(), "bimevb-test-" & Guid.NewGuid().ToString("N") & ".db")
        Dim start As New ProcessStartInfo("dotnet", String.Format("""{0}"" {1} ""{2}"" ""{3}""",
            Path.Combine(root, "stubs", "SqlServer", "bin", configuration, "net10.0", "SqlServer.dll"),
            port, databaseFile, Path.Combine(root, "src", "Database1.sql")))
        ' Reading standard output requires UseShellExecute to be False.
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        server = Process.Start(start)
        ' This blocks until the server writes its first line, so no connection is attempted before
        ' it is ready.
        server.StandardOutput.ReadLine()
        ' SqlClient takes "host,port" in Data Source.
        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=Database1;User ID=test;Password=test"
        ' Code that reads this setting, such as the table adapters, now connects to this server.
        BimeVB.My.MySettings.Default("Database1ConnectionString") = ConnectionString
    End Sub

    ''' <summary>Runs a statement whose values are bound to @p0, @p1, ...; returns the first table it gives.</summary>
    Public Function Sql(text As String, ParamArray values() As Object) As DataTable
        ' Each call opens its own connection and disposes it, returning it to the pool.
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(text, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim table As New DataTable()
            connection.Open()
            Using reader = command.ExecuteReader()
                ' Load takes the first result set. For an INSERT followed by SELECT
                ' SCOPE_IDENTITY(), that result set is the SELECT's, and a statement with no
                ' result set gives an empty table.
                table.Load(reader)
            End Using
            Return table
        End Using
    End Function

    ''' <summary>Empties every table, so each test starts from a blank database.</summary>
    Public Sub Clear()
        For Each name In {"Chapter", "TypeUser", "Personal", "Room", "[Case]", "Belonging", "NetworkPower"}
            Sql("DELETE FROM " & name)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Pooled connections are dropped before the server is killed. Waiting for exit lets the
        ' database file be deleted afterwards.
        SqlConnection.ClearAllPools()
        server.Kill()
        server.WaitForExit()
        File.Delete(databaseFile)
    End Sub
End Class

''' <summary>
''' xUnit creates one StandIn for every class in this collection and runs those classes one at a
''' time. This matters because they share one database and one global setting.
''' </summary>
<CollectionDefinition("stand-in")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandIn)
End Class
