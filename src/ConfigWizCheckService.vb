' Makes sure the database service is running before the wizard moves on. On load it reads the
' status, starts the service if it is stopped or resumes it if it is paused, then turns on a
' timer. Each tick reads the status again, shows it in a label, and clicks Next once it reports
' Running.
Imports System.ServiceProcess

Public Class ConfigWizCheckService

#Region " Member Variables "

    Private sc As ServiceController

#End Region

#Region " Private Methods "

    Private Function GetSQLServiceStatus() As ServiceControllerStatus
        Dim svcname As String
        svcname = "MSSQL$JALROBEX"
        ' A new controller is built on every check because ServiceController caches Status until
        ' refreshed, so reusing one would keep reporting the first value.
        If sc IsNot Nothing Then sc.Dispose()
        sc = New ServiceController(svcname)
        Select Case sc.Status
            Case ServiceControllerStatus.Stopped
                lblServiceStatus.Text = "Stopped"
            Case ServiceControllerStatus.Running
                lblServiceStatus.Text = "Running"
            Case ServiceControllerStatus.Paused
                lblServiceStatus.Text = "Paused"
            Case ServiceControllerStatus.StartPending
                lblServiceStatus.Text = "Starting"
            Case ServiceControllerStatus.StopPending
                lblServiceStatus.Text = "Stopping"
            Case Else
                lblServiceStatus.Text = "Unknown"
        End Select

        Return sc.Status
    End Function

#End Region

#Region " Event Handlers "

    Private Sub ConfigWizardCheckService_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim status As ServiceControllerStatus = GetSQLServiceStatus()
        If status = ServiceControllerStatus.Stopped Then
            ' Start and Continue return without waiting, which is why the timer watches for
            ' Running.
            sc.Start()
        ElseIf status = ServiceControllerStatus.Paused Then
            sc.Continue()
        End If
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If GetSQLServiceStatus() = ServiceControllerStatus.Running Then
            ' Stopping the timer before the click means the wizard advances only once.
            Timer1.Enabled = False
            btnNext.PerformClick()
        End If
    End Sub
#End Region

End Class
