Imports System.Data.SqlClient
Imports System.Text.RegularExpressions

Public Class ConfigWizCreateDatabase

#Region " Member Variables "

    Private mvarSQLInstancePath As String = ""
    Private mvarDatabaseCreated As Boolean = False

#End Region

    ''' <summary>
    ''' The folder of the local instance JALROBEX that holds Binn\sqlservr.exe, as its setup
    ''' recorded it in the registry; empty when it is not recorded.
    ''' </summary>
    Public ReadOnly Property SQLInstancePath() As String
        Get
            Return mvarSQLInstancePath
        End Get
    End Property

#Region " Private Methods "

    ''' <summary>
    ''' Creates database JalroBex on the local instance through master, then runs the schema
    ''' script in it batch by batch, split at the GO lines.
    ''' </summary>
    Private Sub CreateDatabase()
        ' The program's login, from the Database1ConnectionString setting, on the local instance.
        Dim _cs As New SqlConnectionStringBuilder(My.Settings.Database1ConnectionString)
        _cs.DataSource = ".\JALROBEX"
        _cs.InitialCatalog = "master"
        Dim _cn As New SqlConnection(_cs.ConnectionString)
        Dim _cmd As SqlCommand

        _cn.Open()
        _cmd = _cn.CreateCommand
        _cmd.CommandText = "CREATE DATABASE JalroBex"
        _cmd.ExecuteNonQuery()
        _cn.Close()

        _cs.InitialCatalog = "JalroBex"
        _cn = New SqlConnection(_cs.ConnectionString)
        _cn.Open()
        For Each _batch As String In Regex.Split(My.Resources.CreateDatabase, "^GO\r?$", RegexOptions.Multiline)
            If _batch.Trim <> "" Then
                _cmd = _cn.CreateCommand
                _cmd.CommandText = _batch
                _cmd.ExecuteNonQuery()
            End If
        Next
        _cn.Close()

        ' The instance's folder (as ...\MSSQL.1\MSSQL) is under the instance id its setup recorded.
        Dim _instance As Object = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Microsoft SQL Server\Instance Names\SQL", "JALROBEX", "")
        mvarSQLInstancePath = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Microsoft SQL Server\" & _instance & "\Setup", "SQLPath", "") & ""
    End Sub

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' Next creates the database before the page closes. If that fails the error is shown and the
    ''' close is cancelled, so Next can be tried again.
    ''' </summary>
    Private Sub ConfigWizCreateDatabase_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult = System.Windows.Forms.DialogResult.OK And Not mvarDatabaseCreated Then
            HourGlass(True)
            lblStatus.Text = "Creating database..."
            Application.DoEvents()
            Try
                CreateDatabase()
                mvarDatabaseCreated = True
                lblStatus.Text = "Database created"
            Catch ex As SqlException
                lblStatus.Text = ""
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Create Database")
                e.Cancel = True
            End Try
            HourGlass(False)
        End If
    End Sub

#End Region

End Class
