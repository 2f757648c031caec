' Stand-in for SQL Server Management Objects (SMO): the connection settings of a Server, used through
' System.Data.SqlClient. The package Microsoft.SqlServer.SqlManagementObjects does not run under Mono: its
' ServerConnection constructor fails in Microsoft.Data.SqlClient, which calls Windows' kernel32.
Imports System.Data
Imports System.Data.SqlClient

Namespace Global.Microsoft.SqlServer.Management.Common

    ''' <summary>
    ''' Where the server is and how to log in. Without a connection of the program's own, the login is the
    ''' user's own (SMO's Windows login), sent by name as SqlClient under Mono has no Windows login.
    ''' </summary>
    Public Class ServerConnection
        Private mConnectionString As String
        Public Property ServerInstance As String = ""
        Public Property ConnectTimeout As Integer = 15

        Public Sub New()
        End Sub

        Public Sub New(ByVal sqlConnection As SqlConnection)
            mConnectionString = sqlConnection.ConnectionString
        End Sub

        Friend ReadOnly Property ConnectionString As String
            Get
                If mConnectionString IsNot Nothing Then Return mConnectionString
                Return "Data Source=" & ServerInstance & ";Connect Timeout=" & ConnectTimeout & ";User ID=" & Environment.UserName
            End Get
        End Property

        ''' <summary>Runs T-SQL; the server's messages go to onInfo. Gives the first result's rows.</summary>
        Friend Function ExecuteWithResults(ByVal sql As String, Optional ByVal onInfo As SqlInfoMessageEventHandler = Nothing) As DataTable
            Dim table As New DataTable
            Using cn As New SqlConnection(ConnectionString), da As New SqlDataAdapter(sql, cn)
                If onInfo IsNot Nothing Then AddHandler cn.InfoMessage, onInfo
                da.Fill(table)
            End Using
            Return table
        End Function
    End Class

End Namespace
