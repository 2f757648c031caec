' Before a restore, shows the backup's start date and time and asks the user to confirm. The Next
' button stays disabled until Timer1 first ticks. BackupDetails must be assigned first and hold at
' least one row with a BackupStartDate column.
Option Explicit On

Public Class RestoreWizConfirmRestore
    Private mvarBackupFileName As String
    Private mvarLabel1Template As String
    Private mvarLabel2Template As String
    Public BackupDetails As DataTable
    Public Property BackUpFileName() As String
        Get
            Return mvarBackupFileName
        End Get
        Set(ByVal value As String)
            mvarBackupFileName = value
        End Set
    End Property

    Private Sub RestoreWizConfirmRestore_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Not Me.Visible Then Exit Sub
        ' The original label text is kept on the first showing, so the <date> and <time>
        ' placeholders are still there when the form is shown again.
        If mvarLabel1Template Is Nothing Then mvarLabel1Template = Label1.Text
        If mvarLabel2Template Is Nothing Then mvarLabel2Template = Label2.Text
        With Label1
            ' "D" gives the long date and "T" the long time of the same start value.
            .Text = Replace(mvarLabel1Template, "<date>", Format(BackupDetails.Rows(0).Item("BackupStartDate"), "D"))
            .Text = Replace(.Text, "<time>", Format(BackupDetails.Rows(0).Item("BackupStartDate"), "T"))
        End With
        With Label2
            .Text = Replace(mvarLabel2Template, "<date>", Format(BackupDetails.Rows(0).Item("BackupStartDate"), "D"))
            .Text = Replace(.Text, "<time>", Format(BackupDetails.Rows(0).Item("BackupStartDate"), "T"))
        End With
        ' Next re-enables on the first tick, which forces a short pause before the user can
        ' confirm.
        Timer1.Enabled = True
        Me.btnNext.Enabled = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.btnNext.Enabled = True
        Me.Timer1.Enabled = False
    End Sub
End Class
