''' <summary>
''' Lets the user pick a backup file, typed in or chosen with a browse dialog, and exposes that path
''' as SelectedFileName. The caller sets InvalidBackupFile when the chosen file fails verification.
''' The form clears the flag again each time it loads, and NextButtonClicked also sets it back to
''' False.
''' </summary>
Public Class RestoreWizChooseFile
    Private mvarInvalidFile As Boolean = False
    Public Property InvalidBackupFile() As Boolean
        Get
            Return mvarInvalidFile
        End Get
        Set(ByVal value As Boolean)
            mvarInvalidFile = value
        End Set
    End Property
    Public ReadOnly Property SelectedFileName() As String
        Get
            Return txtBackupFile.Text
        End Get
    End Property
    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtBackupFile.Text = OpenFileDialog1.FileName
        End If
    End Sub
    Public Sub NextButtonClicked()
        Me.InvalidBackupFile = False
    End Sub

    Private Sub RestoreWizChooseFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If mvarInvalidFile Then
            mvarInvalidFile = False
        End If
    End Sub
End Class
