Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.Text.RegularExpressions

' Starts the SQL Server stand-in (stubs/SqlServer, copied beside the tests) on a free port with a fresh data
' folder, and stops it at the end. Each test gets a new database, to which the program's connection
' string points.
Public Class SqlServerFixture
    Implements IDisposable

    Public Shared ReadOnly Port As Integer = FreePort()
    Private ReadOnly dataFolder As String = Path.Combine(Path.GetTempPath(), "lorrilix-sql-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly server As Process

    Public Sub New()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServer.exe")
        server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ --port " & Port & " --data """ & dataFolder & """") With {.UseShellExecute = False})
        Dim giveUp = DateTime.Now.AddSeconds(30)
        Do
            Try
                Using probe As New TcpClient("127.0.0.1", Port)
                End Using
                Exit Do
            Catch ex As SocketException When DateTime.Now < giveUp AndAlso Not server.HasExited
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Sub

    Friend Shared Function FreePort() As Integer
        Dim probe As New TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim free = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Return free
    End Function

    Public Shared Function ConnectionString(database As String) As String
        Return "Data Source=127.0.0.1," & Port & ";Initial Catalog=" & database & ";User ID=JalroBex;Password=YOUR_DB_PASSWORD"
    End Function

    ' Creates a database, runs the program's schema script (My.Resources.CreateDatabase) batch by batch
    ' as the first-run wizard does, and makes it the program's database.
    Public Function NewDatabase(Optional withSchema As Boolean = True) As String
        Dim name = "Test" & Guid.NewGuid().ToString("N")
        Execute("master", "CREATE DATABASE " & name)
        If withSchema Then
            For Each batch In Regex.Split(LorriLix.My.Resources.CreateDatabase, "^GO\r?$", RegexOptions.Multiline)
                If batch.Trim() <> "" Then Execute(name, batch)
            Next
        End If
        LorriLix.My.Settings.SetDatabase1ConnectionString(ConnectionString(name))
        Return ConnectionString(name)
    End Function

    Private Shared Sub Execute(database As String, sql As String)
        Using connection As New SqlConnection(ConnectionString(database)), command As New SqlCommand(sql, connection)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        Directory.Delete(dataFolder, True)
    End Sub
End Class

<CollectionDefinition("SQL Server")>
Public Class SqlServerCollection
    Implements ICollectionFixture(Of SqlServerFixture)
End Class
