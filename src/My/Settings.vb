Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' The connection string is application scoped, so its generated property is read-only;
        ''' the program sets it at start-up from the server and database in settings.txt.
        ''' </summary>
        Public Sub SetDatabase1ConnectionString(ByVal value As String)
            Me("Database1ConnectionString") = value
        End Sub

    End Class
End Namespace
