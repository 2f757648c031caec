Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' The connection string is application scoped, so its generated property is read-only;
        ''' the program sets it at start-up from the server and database in settings.txt.
        ''' </summary>
        Public Sub SetDatabase1ConnectionString(ByVal value As String)
            Me("Database1ConnectionString") = value
        End Sub

        ''' <summary>
        ''' Points the connection string at a server and database. The login name and password stay
        ''' those of the setting, so the code holds none.
        ''' </summary>
        Public Sub SetDatabase1ConnectionString(ByVal server As String, ByVal database As String)
            Dim csb As New System.Data.SqlClient.SqlConnectionStringBuilder(Database1ConnectionString)
            csb.DataSource = server
            csb.InitialCatalog = database
            SetDatabase1ConnectionString(csb.ConnectionString)
        End Sub

    End Class
End Namespace
