Imports System.Data.SqlClient
Imports System.Net.Sockets

' Starts the SQL Server stand-in (stubs/SqlServer, copied beside the tests) on port 14330 with a fresh data
' folder, and stops it at the end. Each test gets a new database, to which the program's connection
' string points.
Public Class SqlServerFixture
    Implements IDisposable

    Public Const Port As Integer = 14330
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

    Public Shared Function ConnectionString(database As String) As String
        Return "Data Source=127.0.0.1," & Port & ";Initial Catalog=" & database & ";User ID=JalroBex;Password=YOUR_DB_PASSWORD"
    End Function

    ' Creates a database, runs the batches (until the schema script exists, the tables a test needs)
    ' and makes it the program's database.
    Public Function NewDatabase(ParamArray batches As String()) As String
        Dim name = "Test" & Guid.NewGuid().ToString("N")
        Execute("master", "CREATE DATABASE " & name)
        For Each batch In batches
            Execute(name, batch)
        Next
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
