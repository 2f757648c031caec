Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Management.Common
Imports Microsoft.SqlServer.Management.Smo

' Backup with frmBackup, and restore through the SMO calls that RestoreWizard makes (RestoreWizard itself
' is built with frmMain), pointed at the test server and database instead of (local)\JALROBEX and JalroBex.
<Collection("SQL Server")>
Public Class BackupRestoreTests
    Implements IDisposable
    Private ReadOnly connection As String
    Private ReadOnly backupFile As String = Path.GetTempFileName()
    ''' <summary>
    ''' SMO connection to the test server by address and the fixture's port, with a two-second
    ''' connect timeout.
    ''' </summary>
    Private ReadOnly srv As New Server(New ServerConnection With {.ServerInstance = "127.0.0.1," & SqlServerFixture.Port, .ConnectTimeout = 2})
    ''' <summary>
    ''' The restore replaces the existing database and raises PercentComplete every 10 percent.
    ''' </summary>
    Private ReadOnly res As New Restore With {.Action = RestoreActionType.Database, .PercentCompleteNotification = 10, .ReplaceDatabase = True}

    Public Sub New(server As SqlServerFixture)
        connection = server.NewDatabase()
        ' The restore targets the database named in this test's connection string and reads from
        ' the temporary backup file.
        res.Database = New SqlConnectionStringBuilder(connection).InitialCatalog
        res.Devices.AddDevice(backupFile, DeviceType.File)
    End Sub

    <Fact>
    Public Sub RestoredDatabaseReadsAsWhenBackedUp()
        Using form As New LorriLix.frmBackup()
            form.BackupDatabase(backupFile)
        End Using
        ' The data is changed after the backup, so the restore shows it undone, with
        ' "Administrator" back.
        Execute("UPDATE USERS SET User_Name = 'Changed' WHERE User_ID = 1")

        Dim err = ""
        ' SqlVerify returns False and puts the server's message in err, which becomes the assert's
        ' message.
        Assert.True(res.SqlVerify(srv, err), err)
        Assert.Equal(Today, CDate(res.ReadBackupHeader(srv).Rows(0)("BackupStartDate")).Date)
        Dim percents As New List(Of Integer)
        AddHandler res.PercentComplete, Sub(sender, e) percents.Add(e.Percent)
        ' A restore needs the database free of other connections, so they are closed first.
        srv.KillAllProcesses(res.Database)
        res.SqlRestore(srv)

        ' The last progress event reports 100 percent.
        Assert.Equal(100, percents.Last())
        Assert.Equal("Administrator", Execute("SELECT User_Name FROM USERS WHERE User_ID = 1"))
    End Sub

    <Fact>
    Public Sub FileThatIsNotABackupFailsVerification()
        ' Overwrites the temporary file with plain text, so verification has something to reject.
        File.WriteAllText(backupFile, "not a backup")
        Dim err = ""
        Assert.False(res.SqlVerify(srv, err))
        Assert.Contains("incorrectly formed", err)
    End Sub

    Private Function Execute(sql As String) As Object
        Using cn As New SqlConnection(connection), command As New SqlCommand(sql, cn)
            cn.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(backupFile)
    End Sub
End Class
