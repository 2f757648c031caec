' The program as its user runs it (ProgramDriver): the main window after the login, and its tabs.
<Collection("SQL Server")>
Public Class ProgramTests
    Implements IClassFixture(Of WebServicesFixture)
    Private ReadOnly fixture As SqlServerFixture
    Private ReadOnly web As WebServicesFixture

    ' The web services' URL settings point at this class's web-service stand-in.
    Public Sub New(fixture As SqlServerFixture, web As WebServicesFixture)
        Me.fixture = fixture
        Me.web = web
        For Each service In {"JalroBex_jalrobexerrorreport_ErrorReport", "JalroBex_com_jalrobex_www_Feedback", "JalroBex_jalrobexRegisterProduct_RegisterProduct"}
            LorriLix.My.MySettings.Default(service) = LorriLix.My.MySettings.Default(service).ToString().Replace(":8088/", ":" & web.Port & "/")
        Next
    End Sub

    Private Function Submission(service As String) As String
        Return File.ReadAllText(Directory.GetFiles(web.DataFolder, service & "-*.txt").Max())
    End Function

    ' After the login the main window runs as Lite with the help start page; a call logged with
    ' New_call opens as the active tab of its manager, and closing the tab takes it out.
    <Fact>
    Public Sub NewCallOpensInATabOfTheMainWindow()
        ProgramDriver.Run(fixture, Sub(main)
                                       Assert.Equal("JalroBex Lite", main.Text)
                                       Assert.Equal("Help", main.SandDockManager1.ActiveTabbedDocument.Text)
                                       Dim customer = CInt(ProgramDriver.Scalar(LorriLix.My.Settings.Database1ConnectionString, "NewCustomer"))
                                       main.New_call(customer, "", "1", 0, True)
                                       Dim tab = main.SandDockManager1.ActiveTabbedDocument
                                       Assert.Equal("CA000001", tab.Name)
                                       tab.Close()
                                       Assert.DoesNotContain(main.SandDockManager1.Documents, Function(d) d.Name = "CA000001")
                                   End Sub)
    End Sub

    ' The first run on a computer with the local instance: the wizard creates database JalroBex from
    ' the schema script, records the firewall exceptions, saves .\JALROBEX / JalroBex in settings.txt,
    ' and the version check passes, so the login comes up and the main window opens.
    <Fact>
    Public Sub FirstStartCreatesTheDatabaseAndReachesTheLogin()
        ProgramDriver.WhenOpens("Configuration Wizard", Sub(page) ProgramDriver.Click(page, "Next"))
        ProgramDriver.RunFirstStart(Sub(main)
                                                 Assert.Equal("Database=JalroBex|Server=.\JALROBEX|END", String.Join("|", File.ReadAllLines(ProgramDriver.SettingsFile)))
                                                 Assert.Equal(2, File.ReadAllLines(Path.Combine(Windows.Forms.Application.StartupPath, "firewall.txt")).Length)
                                                 Assert.Equal("Administrator", main.CurrentUser.AnalystName)
                                             End Sub)
    End Sub

    ' Analyst 1, not yet registered, fills in the registration form that frmMain_Load shows: it is sent
    ' to the registration service and the analyst is marked registered.
    <Fact>
    Public Sub RegistrationIsSentAndMarksTheAnalyst()
        ProgramDriver.Run(fixture, Sub(main)
                                       ProgramDriver.Execute(LorriLix.My.Settings.Database1ConnectionString, "UPDATE Users SET Registered = 0 WHERE User_ID = 1")
                                       ProgramDriver.WhenOpens("Register JalroBex", Sub(form)
                                                                                    ProgramDriver.Find(Of TextBox)(form, "txtCompany").Text = "Acme Ltd"
                                                                                    ProgramDriver.Find(Of TextBox)(form, "txtEmail").Text = "jane@acme.test"
                                                                                    ProgramDriver.Click(form, "Register")
                                                                                End Sub)
                                       ProgramDriver.WhenOpens("Registration Received", Sub(box) ProgramDriver.Click(box, "OK"))
                                       Dim register As New LorriLix.frmRegister
                                       register.ShowDialog()
                                       Assert.True(main.CurrentUser.Registered)
                                       Assert.Equal(True, ProgramDriver.Scalar(LorriLix.My.Settings.Database1ConnectionString, "SELECT Registered FROM Users WHERE User_ID = 1"))
                                   End Sub)
        Assert.Contains("strCompany: Acme Ltd" & vbLf, Submission("RegisterProduct"))
    End Sub

    ' Help > Leave Feedback: the mandatory fields are checked before anything is sent, and the
    ' answer to "willing to pay" is sent as given.
    <Fact>
    Public Sub FeedbackChecksItsFieldsAndSendsTheAnswers()
        ProgramDriver.Run(fixture, Sub(main)
                                       ProgramDriver.WhenOpens("Tell us what you think", Sub(form)
                                                                                         ProgramDriver.WhenOpens("Missing Field", Sub(box)
                                                                                                                                     ProgramDriver.Click(box, "OK")
                                                                                                                                     ProgramDriver.Find(Of TextBox)(form, "txtCompany").Text = "Acme Ltd"
                                                                                                                                     ProgramDriver.Find(Of TextBox)(form, "txtContact").Text = "Jane Doe"
                                                                                                                                     ProgramDriver.Find(Of TextBox)(form, "txtEmail").Text = "jane@acme.test"
                                                                                                                                     ProgramDriver.Click(form, "Submit")
                                                                                                                                 End Sub)
                                                                                         ProgramDriver.WhenOpens("Feedback Received", Sub(box) ProgramDriver.Click(box, "OK"))
                                                                                         ProgramDriver.Click(form, "Submit")
                                                                                     End Sub)
                                       main.LeaveFeedbackToolStripMenuItem.PerformClick()
                                   End Sub)
        Dim record = Submission("Feedback")
        Assert.Contains("strCompany: Acme Ltd" & vbLf, record)
        Assert.Contains("strPayFor: no" & vbLf, record)
        Assert.Single(Directory.GetFiles(web.DataFolder, "Feedback-*.txt"))
    End Sub

    ' An unexpected error: its report is written to the ErrorReports folder, and Send Report sends it
    ' through the error-report service.
    <Fact>
    Public Sub ErrorReportIsWrittenAndSent()
        Dim failure As New InvalidOperationException("Something broke")
        Dim reports = Path.Combine(Windows.Forms.Application.StartupPath, "ErrorReports")
        If Directory.Exists(reports) Then Directory.Delete(reports, True)
        LorriLix.ErrorHandling.WriteErrorReport(failure)
        Assert.StartsWith("Something broke", File.ReadAllText(Directory.GetFiles(reports).Single()))
        Using form As New LorriLix.frmErrorReport(failure)
            form.Show()
            ProgramDriver.Click(form, "Send Report")
            ProgramDriver.Click(form, "Send Report")
        End Using
        Assert.Contains("ErrorMessage: Something broke" & vbLf, Submission("ErrorReport"))
    End Sub

    ' A first run with no local instance: the wizard asks for the server and database; an unknown
    ' server fails the connection test, Change Connection asks again, and a good one reaches the login.
    <Fact>
    Public Sub FirstStartWithoutLocalInstanceAsksForTheConnection()
        Dim database As New Data.SqlClient.SqlConnectionStringBuilder(fixture.NewDatabase())
        ProgramDriver.WhenOpens("ConfigWizConnectionString", Sub(page)
                                                            ProgramDriver.Find(Of TextBox)(page, "txtServer").Text = "127.0.0.1,1"
                                                            ProgramDriver.Find(Of TextBox)(page, "txtDatabase").Text = database.InitialCatalog
                                                            ProgramDriver.Click(page, "Next")
                                                        End Sub)
        ProgramDriver.WhenOpens("ConfigWizConnectionFailed", Sub(page) ProgramDriver.Click(page, "Change Connection"))
        ProgramDriver.WhenOpens("ConfigWizConnectionString", Sub(page)
                                                            ProgramDriver.Find(Of TextBox)(page, "txtServer").Text = database.DataSource
                                                            ProgramDriver.Click(page, "Next")
                                                        End Sub)
        ProgramDriver.RunFirstStart(Sub(main)
                                        Assert.Contains("Server=" & database.DataSource, File.ReadAllLines(ProgramDriver.SettingsFile))
                                        Assert.Equal("JalroBex Lite", main.Text)
                                    End Sub, localInstance:=False)
    End Sub

    ' The login refuses an analyst who is logged in on another machine; closing the main window logs
    ' the analyst out.
    <Fact>
    Public Sub LoginRefusesAnotherMachineAndExitLogsOut()
        Dim connection = ""
        ProgramDriver.Run(fixture, Sub(main)
                                       connection = LorriLix.My.Settings.Database1ConnectionString
                                       Assert.Equal(True, ProgramDriver.Scalar(connection, "SELECT Connected FROM Users WHERE User_ID = 1"))
                                       ProgramDriver.Execute(connection, "UPDATE Users SET MachineName = 'OTHERPC' WHERE User_ID = 1")
                                       Dim login As New LorriLix.LoginForm
                                       ProgramDriver.WhenOpens("Login Failed", Sub(box)
                                                                                   ProgramDriver.Click(box, "OK")
                                                                                   login.Close()
                                                                               End Sub)
                                       login.ShowDialog()
                                   End Sub)
        Assert.Equal(False, ProgramDriver.Scalar(connection, "SELECT Connected FROM Users WHERE User_ID = 1"))
    End Sub

    ' Help > Help opens the start page again in a tab of its own, Help > About names the program;
    ' View > Toolbar and Status Bar hide and show the bars.
    <Fact>
    Public Sub HelpReopensAndViewHidesTheBars()
        ProgramDriver.Run(fixture, Sub(main)
                                       main.HelpToolStripMenuItem.PerformClick()
                                       Assert.Equal(2, main.SandDockManager1.Documents.Count(Function(d) d.Text = "Help"))
                                       Assert.Contains("Welcome to JalroBex", ProgramDriver.Find(Of RichTextBox)(main.SandDockManager1.ActiveTabbedDocument, "txtHelp").Text)
                                       Dim about = ""
                                       ProgramDriver.WhenOpens("About", Sub(box)
                                                                            about = box.Text
                                                                            ProgramDriver.Click(box, "OK")
                                                                        End Sub)
                                       main.AboutToolStripMenuItem.PerformClick()
                                       Assert.Equal("About LorriLix", about)
                                       main.ToolBarToolStripMenuItem.PerformClick()
                                       main.StatusBarToolStripMenuItem.PerformClick()
                                       Assert.False(main.ToolStrip.Visible)
                                       Assert.False(main.StatusStrip.Visible)
                                   End Sub)
    End Sub
End Class
