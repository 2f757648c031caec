Option Explicit On

Public Class RestoreWizConfirmRestore
    Private mvarBackupFileName As String
    Public BackupDetails As DataTable
    Public Property BackUpFileName() As String
        Get
            Return mvarBackupFileName
        End Get
        Set(ByVal value As String)
            mvarBackupFileName = value
        End Set
    End Property

    Private Sub RestoreWizBackupDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With Label1
            ' Reads row 0 of the backup header; "D" gives the long date and "T" the long time.
            .Text = Replace(.Text, "<date>", Format(BackupDetails.Rows(0).Item("BackupStartDate"), "D"))
            .Text = Replace(.Text, "<time>", Format(BackupDetails.Rows(0).Item("BackupStartDate"), "T"))
        End With
        With Label2
            .Text = Replace(.Text, "<date>", Format(BackupDetails.Rows(0).Item("BackupStartDate"), "D"))
            .Text = Replace(.Text, "<time>", Format(BackupDetails.Rows(0).Item("BackupStartDate"), "T"))
        End With
        ' Restore stays disabled for Timer1's 2000 ms, and Tick then switches the timer off, so it
        ' fires once.
        Timer1.Enabled = True
        Me.btnNext.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.btnNext.Enabled = True
        Me.Timer1.Enabled = False
    End Sub
End Class
