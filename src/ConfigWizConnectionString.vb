Public Class ConfigWizConnectionString

    ''' <summary>
    ''' Saves the server and database in settings.txt through frmMain.Your and points
    ''' My.Settings at them, in the same form frmMain_Load builds the connection string.
    ''' </summary>
    Public Sub SetConnectionString(ByVal server As String, ByVal database As String)
        frmMain.Your.Server = server
        frmMain.Your.Database = database
        frmMain.Your.Save()
        My.Settings.SetDatabase1ConnectionString(server, database)
    End Sub

#Region " Event Handlers "

    Private Sub ConfigWizConnectionString_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtServer.Text = frmMain.Your.Server
        txtDatabase.Text = frmMain.Your.Database
        If txtDatabase.Text = "" Then txtDatabase.Text = ConfigWizard.DEFAULTDATABASENAME
    End Sub

    ''' <summary>
    ''' Runs on the same Next click that closes the form, so the wizard tests the new connection.
    ''' </summary>
    Private Sub btnNext_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        SetConnectionString(txtServer.Text, txtDatabase.Text)
    End Sub

#End Region

End Class
