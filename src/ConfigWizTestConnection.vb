''' <summary>
''' Centers this form over frmMain on load by offsetting half of each form's width and height.
''' </summary>
Public Class ConfigWizTestConnection

    Private Sub ConfigWizTestConnection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Left = frmMain.Left + frmMain.Width / 2 - Me.Width / 2
        Me.Top = frmMain.Top + frmMain.Height / 2 - Me.Height / 2
    End Sub
End Class
