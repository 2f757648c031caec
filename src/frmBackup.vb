Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common

Public Class frmBackup
    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        If Me.SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtBackupFile.Text = SaveFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' Backup closes the form either way; a message says whether the backup was made.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            BackupDatabase(txtBackupFile.Text)
            MessageBox.Show("The database has been backed up to " & txtBackupFile.Text & ".", "Backup Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("The database could not be backed up to " & txtBackupFile.Text & ": " & ex.Message, "Backup Failed", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a full backup of the program's database to the file, replacing what the file held.
    ''' RestoreWizard restores from such a file.
    ''' </summary>
    Friend Sub BackupDatabase(ByVal FileName As String)
        Dim con As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)
        Dim srv As New Server(New ServerConnection(con))
        Dim bk As New Backup

        With bk
            .Database = con.Database
            .Action = BackupActionType.Database
            .Devices.AddDevice(FileName, DeviceType.File)
            .Initialize = True
            .SqlBackup(srv)
        End With
    End Sub
End Class
