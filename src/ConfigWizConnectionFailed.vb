''' <summary>
''' Holds a wizard page that explains why the database connection could not be used, choosing its
''' header and message text from a failure kind set through a write-only property.
''' </summary>
Public Class ConfigWizConnectionFailed

    ''' <summary>
    ''' ConnectionFailed is the first member, so it is the value 0 held by any variable of this type
    ''' that was never assigned.
    ''' </summary>
    Public Enum ConnectionFailedMessageType

        ConnectionFailed
        DatabaseTooOld
        DatabaseTooNew

    End Enum

    ''' <summary>
    ''' Set before ShowDialog; the page shows the text for the failure. Retry closes with Retry,
    ''' Change Connection with Abort and Cancel with Cancel.
    ''' </summary>
    Public WriteOnly Property ConnectionFailedMessage() As ConnectionFailedMessageType
        Set(ByVal value As ConnectionFailedMessageType)
            ' The setter only rewrites the two labels and stores nothing, so the chosen kind
            ' cannot be read back.
            Select Case value
                Case ConnectionFailedMessageType.DatabaseTooOld
                    lblHeaderText.Text = "Database Too Old"
                    lblMessage.Text = "The database was made by an older version of JalroBex and cannot be used by this version."
                Case ConnectionFailedMessageType.DatabaseTooNew
                    lblHeaderText.Text = "Database Too New"
                    lblMessage.Text = "The database was made by a newer version of JalroBex. Please install the newer version of JalroBex on this computer."
                ' Case Else covers ConnectionFailed and also any integer outside the three named
                ' members, since an enum variable can hold other values.
                Case Else
                    lblHeaderText.Text = "Connection Failed"
                    lblMessage.Text = "JalroBex could not connect to the database. Please check the server and database names, that the database server is running and that no firewall blocks it."
            End Select
        End Set
    End Property

End Class
