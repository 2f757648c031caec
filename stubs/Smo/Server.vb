' Stand-in for SQL Server Management Objects (SMO): the server, its databases, and a table that takes new
' columns. Each does its work by sending SQL Server the T-SQL that SMO would send.
Imports System.Data
Imports Microsoft.SqlServer.Management.Common

Namespace Global.Microsoft.SqlServer.Management.Smo

    Public Class Server
        Friend ReadOnly Connection As ServerConnection

        Public Sub New(ByVal serverConnection As ServerConnection)
            Connection = serverConnection
        End Sub

        Public Sub New(ByVal name As String)
            Connection = New ServerConnection With {.ServerInstance = name}
        End Sub

        Public ReadOnly Property Databases(ByVal name As String) As Database
            Get
                ' Always returns a new Database object, even for a name the server lacks; SMO's
                ' Databases indexer gives null for an unknown name.
                Return New Database(Me, name)
            End Get
        End Property

        ''' <summary>Ends the sessions that hold the database, other than this one.</summary>
        Public Sub KillAllProcesses(ByVal databaseName As String)
            For Each row As DataRow In Connection.ExecuteWithResults("SELECT DISTINCT request_session_id FROM master.sys.dm_tran_locks WHERE resource_type = 'DATABASE' AND resource_database_id = db_id(" & Literal(databaseName) & ") and request_session_id > 50").Rows
                Connection.ExecuteWithResults("KILL " & CInt(row(0)))
            Next
        End Sub

        Friend Shared Function Bracket(ByVal name As String) As String
            Return "[" & name.Replace("]", "]]") & "]"
        End Function

        Friend Shared Function Literal(ByVal text As String) As String
            Return "N'" & text.Replace("'", "''") & "'"
        End Function
    End Class

    Public Class Database
        Friend ReadOnly Parent As Server
        Friend ReadOnly Name As String

        Friend Sub New(ByVal parent As Server, ByVal name As String)
            Me.Parent = parent
            Me.Name = name
        End Sub

        Public ReadOnly Property Tables(ByVal name As String) As Table
            Get
                ' Always returns a new Table object without asking the server; SMO's Tables
                ' indexer gives null for a name the database lacks.
                Return New Table(Me, name)
            End Get
        End Property
    End Class

    Public Class Table
        Friend ReadOnly Parent As Database
        Friend ReadOnly Name As String
        ''' <summary>The columns added to this object: Alter adds them to the table.</summary>
        Public ReadOnly Columns As ColumnCollection

        Friend Sub New(ByVal parent As Database, ByVal name As String)
            Me.Parent = parent
            Me.Name = name
            Columns = New ColumnCollection(Me)
        End Sub

        Public Sub Alter()
            For Each col As Column In Columns.Where(Function(c) Not c.Created)
                Parent.Parent.Connection.ExecuteWithResults("USE " & Server.Bracket(Parent.Name) & vbCrLf &
                    "ALTER TABLE [dbo]." & Server.Bracket(Name) & " ADD " & Server.Bracket(col.Name) & " " & Server.Bracket(col.DataType.Name) & If(col.Nullable, " NULL", " NOT NULL") &
                    If(col.DefaultConstraint Is Nothing, "", " DEFAULT " & col.DefaultConstraint.Text))
                col.Created = True
            Next
        End Sub
    End Class

    Public Class ColumnCollection
        Inherits List(Of Column)
        Private ReadOnly mParent As Table

        Friend Sub New(ByVal parent As Table)
            mParent = parent
        End Sub

        ''' <summary>Whether the table on the server has a column of that name.</summary>
        Public Overloads Function Contains(ByVal name As String) As Boolean
            Return mParent.Parent.Parent.Connection.ExecuteWithResults("USE " & Server.Bracket(mParent.Parent.Name) & vbCrLf &
                "SELECT TOP 0 * FROM [dbo]." & Server.Bracket(mParent.Name)).Columns.Contains(name)
        End Function
    End Class

    Public Class Column
        Friend ReadOnly Name As String
        Friend ReadOnly DataType As DataType
        Friend Created As Boolean
        Friend DefaultConstraint As DefaultConstraint
        Public Property Nullable As Boolean = True

        ''' <summary>
        ''' The parent argument is ignored, so Alter only adds a column once it has been added to
        ''' that table's Columns.
        ''' </summary>
        Public Sub New(ByVal parent As Table, ByVal name As String, ByVal dataType As DataType)
            Me.Name = name
            Me.DataType = dataType
        End Sub

        Public Function AddDefaultConstraint() As DefaultConstraint
            DefaultConstraint = New DefaultConstraint
            Return DefaultConstraint
        End Function
    End Class

    ''' <summary>A column's default: Text is its T-SQL expression.</summary>
    Public Class DefaultConstraint
        Public Property Text As String = ""
    End Class

    Public Class DataType
        Friend ReadOnly Name As String

        Private Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public Shared ReadOnly Property Text As DataType
            Get
                Return New DataType("text")
            End Get
        End Property
    End Class

End Namespace
