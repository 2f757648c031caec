''' <summary>
''' Brings the application's database connection to a usable state at startup, taking a path chosen
''' by the reason passed in. If the service of the local named SQL Server instance exists, it may
''' ask about starting that service and creating the database, adds firewall exceptions, and points
''' the connection string at that instance. Otherwise it loops through connection-string entry, a
''' version check and a failure dialog until the check returns OK or the user cancels. That check is
''' CheckDatabaseVersion, which compares the database's reported version with one parsed from the
''' CreateDatabase resource.
''' </summary>
Public Class ConfigWizard

    Public Const DEFAULTSQLINSTANCENAME As String = "JALROBEX"
    Public Const DEFAULTDATABASENAME As String = "JalroBex"

    Public Function StartupConfig(ByVal reason As StartConfigReason) As Boolean

        'Determine if SQL Instance is installed
        'determine state of SQLInstance

        Dim _fSQLInstalled As Boolean = False
        Dim _SqlServiceController As System.ServiceProcess.ServiceController
        Dim _SQLServerType As System.ServiceProcess.ServiceType

        Try
            ' The constructor does not check that the service exists, but reading ServiceType does
            ' and throws when it is missing; that exception sends control to the Catch and then to
            ' the not-installed branch.
            _SqlServiceController = New System.ServiceProcess.ServiceController("MSSQL$JALROBEX")
            _SQLServerType = _SqlServiceController.ServiceType
            _fSQLInstalled = True
        Catch ex As Exception
            _fSQLInstalled = False
            _SqlServiceController = Nothing
        End Try

        If _fSQLInstalled Then

            ' Only a blank connection string or a failed connection leads to the service dialog,
            ' and only when the service is not Running; Cancel there ends startup with False.
            If reason = StartConfigReason.ConnectionStringBlank Or reason = StartConfigReason.ConnectionFailed Then
                If _SqlServiceController.Status <> System.ServiceProcess.ServiceControllerStatus.Running Then
                    If ConfigWizCheckService.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        Return False
                    End If
                End If
            End If

            ' A blank connection string or a corrupt database leads to the create-database dialog.
            ' Any result other than Cancel adds firewall exceptions for the server and browser
            ' executables, both located from the SQLInstancePath that dialog exposes.
            If reason = StartConfigReason.ConnectionStringBlank Or reason = StartConfigReason.DatabaseCorrupt Then
                If ConfigWizCreateDatabase.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                    Return False
                Else
                    AddFireWallException(ConfigWizCreateDatabase.SQLInstancePath & "\Binn\sqlservr.exe", "JalroBex SQL Instance")
                    ' The browser path climbs two folders above the instance path before going
                    ' down into the shared folder.
                    AddFireWallException(ConfigWizCreateDatabase.SQLInstancePath & "\..\..\90\Shared\sqlbrowser.exe", "SQL Server Browser")
                End If
            End If

            ' Every reason that reaches this branch ends here, pointing the connection string at
            ' the local instance with the default database name; no connection test runs before
            ' True is returned.
            ConfigWizConnectionString.SetConnectionString(".\JALROBEX", DEFAULTDATABASENAME)

        Else
            'SQL not installed. ConnectionString has to be wrong


            Dim _ok As Boolean = False
            Dim _CheckConnection As Boolean = False
            Dim _SetConnectionString As Boolean = False
            Dim _tcr As ConnectionTestResult

            ' For the three failure reasons the connection-string dialog is skipped at first.
            ' _CheckConnection stays False, so the inner loop goes straight to the failure dialog
            ' with the preset _tcr. For example, DatabaseTooOld shows the too-old message; Retry
            ' then runs a real check, and Abort opens the connection-string dialog.
            Select Case reason
                Case StartConfigReason.ConnectionFailed
                    'We don't know the Connection Failure reason as ConfigTestConnection check simply gets if we can log in 
                    'the actual reason may be incorrect connection string, SQL not running or SQL does not like us or the server does not
                    'like us, we may not have logged in with required rights, or the firewall is blocking us.

                    _SetConnectionString = False
                    _tcr = ConnectionTestResult.Failed
                Case StartConfigReason.DatabaseTooNew
                    _SetConnectionString = False
                    _tcr = ConnectionTestResult.DatabaseTooNew
                Case StartConfigReason.DatabaseTooOld
                    _SetConnectionString = False
                    _tcr = ConnectionTestResult.DatabaeTooOld
                Case StartConfigReason.ConnectionStringBlank
                    _SetConnectionString = True
                Case Else
                    _SetConnectionString = True
            End Select

            ' Repeats until a check succeeds. Every pass after a failure opens the
            ' connection-string dialog, because by then the failure handling has set
            ' _SetConnectionString to True.
            Do
                If _SetConnectionString Then
                    If ConfigWizConnectionString.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        Return False
                    Else
                        _CheckConnection = True
                    End If
                End If

                ' Repeats while _CheckConnection is True, that is while the user keeps choosing
                ' Retry; a successful check clears it, so both loops end.
                Do
                    If _CheckConnection Then

                        'repeat check connection until either
                        '1.  Connection succeeds
                        '2.  check connection fails and user retries set connection String
                        '3.  check connection fails and user chooses to quit

                        ConfigWizTestConnection.Show()
                        ' Showing the progress form modelessly and pumping messages lets it paint
                        ' before CheckDatabaseVersion blocks the UI thread.
                        Windows.Forms.Application.DoEvents()

                        _tcr = CheckDatabaseVersion()

                        If Not _tcr = ConnectionTestResult.OK Then
                            _ok = False
                        Else
                            _ok = True
                            'end of condition 1 
                        End If
                        ' The form is hidden whatever the result, and another DoEvents lets it
                        ' disappear before any modal dialog opens.
                        ConfigWizTestConnection.Visible = False
                        ConfigWizTestConnection.Hide()
                        Windows.Forms.Application.DoEvents()

                    End If 'Check Connection


                    If Not _ok Then 'failed condition
                        'Manage Failure

                        Select Case _tcr
                            Case ConnectionTestResult.DatabaeTooOld
                                ConfigWizConnectionFailed.ConnectionFailedMessage = ConfigWizConnectionFailed.ConnectionFailedMessageType.DatabaseTooOld
                            Case ConnectionTestResult.DatabaseTooNew
                                ConfigWizConnectionFailed.ConnectionFailedMessage = ConfigWizConnectionFailed.ConnectionFailedMessageType.DatabaseTooNew
                            Case Else
                                ConfigWizConnectionFailed.ConnectionFailedMessage = ConfigWizConnectionFailed.ConnectionFailedMessageType.ConnectionFailed
                        End Select

                        ' Abort and any unlisted result both go back to connection-string entry,
                        ' Retry repeats the check with the current settings, and Cancel ends
                        ' startup with False.
                        Select Case ConfigWizConnectionFailed.ShowDialog
                            Case Windows.Forms.DialogResult.Abort
                                _CheckConnection = False
                                _SetConnectionString = True
                            Case Windows.Forms.DialogResult.Retry
                                _CheckConnection = True
                            Case Windows.Forms.DialogResult.Cancel
                                Return False
                            Case Else
                                _CheckConnection = False
                                _SetConnectionString = True
                        End Select

                        'End of Condition Failed
                    Else
                        _CheckConnection = False
                    End If

                Loop Until _CheckConnection = False

            Loop Until _ok

        End If

        ' Reached only when the installed branch finishes or when the not-installed loop exits
        ' after a successful check.
        Return True

    End Function

    ''' <summary>
    ''' The expected version is whatever follows the first ten characters of the resource's first
    ''' line. InStr is 1-based, so if the first CrLf starts at position 14, Substring(10, 3) reads
    ''' characters 10 to 12.
    ''' </summary>
    Public Function CheckDatabaseVersion() As ConnectionTestResult

        'Get version of database from createdatabase.txt
        Dim _version As Integer = CInt(My.Resources.CreateDatabase.Substring(10, InStr(My.Resources.CreateDatabase, vbCrLf) - 11))
        Dim _databaseVersion As Integer

        ' Uses the connection string from My.Settings, not a value passed in.
        Dim _cn As New System.Data.SqlClient.SqlConnection(My.Settings.Database1ConnectionString)

        Try
            _cn.Open()
            Dim _cmd As System.Data.SqlClient.SqlCommand = _cn.CreateCommand
            ' CommandType stays Text, so the name is sent as a batch. SQL Server runs a procedure
            ' name that is the first statement of a batch as a call to that procedure.
            _cmd.CommandText = "GetDatabaseVersion"
            _databaseVersion = CInt(_cmd.ExecuteScalar)
            _cn.Close()
        Catch ex As Data.SqlClient.SqlException
            Return ConnectionTestResult.Failed
        Finally
            _cn.Dispose()
        End Try

        ' For example, an expected version of 5 with a database reporting 4 gives DatabaeTooOld,
        ' and 6 gives DatabaseTooNew.
        If _databaseVersion < _version Then
            Return ConnectionTestResult.DatabaeTooOld
        ElseIf _databaseVersion > _version Then
            Return ConnectionTestResult.DatabaseTooNew
        Else
            Return ConnectionTestResult.OK
        End If

    End Function

    Private Sub AddFireWallException(ByVal appPath As String, ByVal exceptionName As String)

        'Lets open a firewall link for the database server

        Dim _proc As New System.Diagnostics.Process
        Dim _psi As New System.Diagnostics.ProcessStartInfo
        _psi.UseShellExecute = True
        ' Produces firewall add allowedprogram "<appPath>" "<exceptionName>". Each value is quoted
        ' so that a path with spaces stays one argument.
        _psi.Arguments = "firewall add allowedprogram " & """" & appPath & """ """ & exceptionName & """"
        _psi.FileName = "netsh"
        _psi.WindowStyle = ProcessWindowStyle.Hidden
        _proc.StartInfo = _psi
        ' The caller continues at once: the process is not waited on and its exit code is not
        ' read.
        _proc.Start()

    End Sub


End Class
