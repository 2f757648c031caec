' Walks the user through restoring the JalroBex database with SMO. It loops on the file chooser
' until SqlVerify accepts the chosen backup, then passes the backup header to the confirmation
' form. After the user confirms, it stops frmMain's timer, kills open sessions, and runs the
' restore. PercentComplete events from the restore drive the progress bar.
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common

Public Class RestoreWizard
    Private WithEvents res As Restore
    Public Sub Initialise()

        ' Connect to the local instance of SQL Server. 
        Dim srv As Server
        Dim cn As Microsoft.SqlServer.Management.Common.ServerConnection

        cn = New ServerConnection
        cn.ServerInstance = "(local)\JALROBEX"
        ' A two-second limit makes an unreachable instance fail quickly.
        cn.ConnectTimeout = 2

        srv = New Server(cn)

        res = New Restore

        Dim strErr As String = ""

        With res
            .Database = "JalroBex"
            .Action = RestoreActionType.Database
            ' Raises PercentComplete at 10% steps (10, 20, … 100), which bk_PercentComplete feeds
            ' to the progress bar.
            .PercentCompleteNotification() = 10
            ' Lets the restore overwrite the existing JalroBex database.
            .ReplaceDatabase() = True
            ' Adds a placeholder device so that each pass of the loop can always RemoveAt(0)
            ' before adding the chosen file.
            .Devices.AddDevice("", DeviceType.File)

        End With

        Dim bIsValid As Boolean = False

        Do
            If RestoreWizChooseFile.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            End If
            res.Devices.RemoveAt(0)
            res.Devices.AddDevice(RestoreWizChooseFile.SelectedFileName, DeviceType.File)

            ' Checks the backup against the server without restoring, and puts the failure text in
            ' strErr.
            bIsValid = res.SqlVerify(srv, strErr)
            If Not bIsValid Then
                RestoreWizChooseFile.InvalidBackupFile = True
                MessageBox.Show("The file " & RestoreWizChooseFile.SelectedFileName & " is not a valid backup. Please select another file.", "Invalid Backup", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        Loop Until bIsValid

        RestoreWizConfirmRestore.BackupDetails = res.ReadBackupHeader(srv)
        If RestoreWizConfirmRestore.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If

        RestoreWizProgress.Show()
        ' Lets the progress form paint before SqlRestore blocks this thread.
        Application.DoEvents()
        frmMain.Timer1.Enabled = False
        ' Open sessions on JalroBex would block the restore.
        srv.KillAllProcesses("JalroBex")
        res.SqlRestore(srv)

        RestoreWizProgress.Label1.Text = "Restore completed successfully. The application now needs to be restarted. Click ""Restart"" to continue."

    End Sub

    Private Sub bk_PercentComplete(ByVal sender As Object, ByVal e As PercentCompleteEventArgs) Handles res.PercentComplete
        ' e.Percent arrives in 10% steps, so the bar moves in tenths.
        RestoreWizProgress.ProgressBar1.Value = e.Percent
    End Sub

End Class
