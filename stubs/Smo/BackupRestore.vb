' Stand-in for SQL Server Management Objects (SMO): Backup and Restore of a database to and from backup
' files, each sending SQL Server the BACKUP or RESTORE statement that SMO would send.
Imports System.Data
Imports System.Data.SqlClient

Namespace Global.Microsoft.SqlServer.Management.Smo

    Public Enum DeviceType
        File = 2
    End Enum

    Public Enum BackupActionType
        Database = 0
    End Enum

    Public Enum RestoreActionType
        Database = 0
    End Enum

    Public Class BackupDeviceList
        Inherits List(Of String)

        Public Sub AddDevice(ByVal name As String, ByVal deviceType As DeviceType)
            Add(name)
        End Sub

        ''' <summary>The devices as T-SQL: DISK = N'file', ...</summary>
        Friend Function Script() As String
            Return String.Join(", ", Me.Select(Function(f) "DISK = " & Server.Literal(f)))
        End Function
    End Class

    Public Class PercentCompleteEventArgs
        Inherits EventArgs
        Public ReadOnly Percent As Integer

        Friend Sub New(ByVal percent As Integer)
            Me.Percent = percent
        End Sub
    End Class

    Public Delegate Sub PercentCompleteEventHandler(ByVal sender As Object, ByVal e As PercentCompleteEventArgs)

    Public MustInherit Class BackupRestoreBase
        Public Property Database As String = ""
        Public ReadOnly Devices As New BackupDeviceList
    End Class

    Public Class Backup
        Inherits BackupRestoreBase
        Public Property Action As BackupActionType = BackupActionType.Database
        ''' <summary>True: the backup replaces what the file held (WITH INIT).</summary>
        Public Property Initialize As Boolean

        Public Sub SqlBackup(ByVal srv As Server)
            srv.Connection.ExecuteWithResults("BACKUP DATABASE " & Server.Bracket(Database) & " TO " & Devices.Script() & " WITH " & If(Initialize, "INIT", "NOINIT"))
        End Sub
    End Class

    Public Class Restore
        Inherits BackupRestoreBase
        Public Property Action As RestoreActionType = RestoreActionType.Database
        Public Property PercentCompleteNotification As Integer = 10
        Public Property ReplaceDatabase As Boolean
        ''' <summary>Raised for each "n percent processed." message (3211) of the restore.</summary>
        Public Event PercentComplete As PercentCompleteEventHandler

        ''' <summary>False, with the server's message, when the devices do not hold a readable backup.</summary>
        Public Function SqlVerify(ByVal srv As Server, ByRef errorMessage As String) As Boolean
            Try
                srv.Connection.ExecuteWithResults("RESTORE VERIFYONLY FROM " & Devices.Script() & " WITH NOUNLOAD")
                errorMessage = ""
                Return True
            Catch ex As SqlException
                errorMessage = ex.Message
                Return False
            End Try
        End Function

        Public Function ReadBackupHeader(ByVal srv As Server) As DataTable
            Return srv.Connection.ExecuteWithResults("RESTORE HEADERONLY FROM " & Devices.Script() & " WITH NOUNLOAD")
        End Function

        Public Sub SqlRestore(ByVal srv As Server)
            srv.Connection.ExecuteWithResults("RESTORE DATABASE " & Server.Bracket(Database) & " FROM " & Devices.Script() & " WITH FILE = 1, NOUNLOAD" &
                If(ReplaceDatabase, ", REPLACE", "") & ", STATS = " & PercentCompleteNotification, AddressOf Restore_InfoMessage)
        End Sub

        Private Sub Restore_InfoMessage(ByVal sender As Object, ByVal e As SqlInfoMessageEventArgs)
            For Each err As SqlError In e.Errors
                If err.Number = 3211 Then RaiseEvent PercentComplete(Me, New PercentCompleteEventArgs(CInt(Val(err.Message))))
            Next
        End Sub
    End Class

End Namespace
