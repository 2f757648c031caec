' Shows restore progress at the same position as the file chooser, and Finish restarts the
' application.
Option Explicit On

Public Class RestoreWizProgress
    Private Sub RestoreWizProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = RestoreWizChooseFile.Location
    End Sub
    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        Application.Restart()
    End Sub
End Class
