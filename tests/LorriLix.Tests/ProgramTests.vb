' The program as its user runs it (ProgramDriver): the main window after the login, and its tabs.
<Collection("SQL Server")>
Public Class ProgramTests
    Private ReadOnly fixture As SqlServerFixture

    Public Sub New(fixture As SqlServerFixture)
        Me.fixture = fixture
    End Sub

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
        ProgramDriver.RunFirstStart(fixture, Sub(main)
                                                 Assert.Equal("Database=JalroBex|Server=.\JALROBEX|END", String.Join("|", File.ReadAllLines(ProgramDriver.SettingsFile)))
                                                 Assert.Equal(2, File.ReadAllLines(Path.Combine(Windows.Forms.Application.StartupPath, "firewall.txt")).Length)
                                                 Assert.Equal("Administrator", main.CurrentUser.AnalystName)
                                             End Sub)
    End Sub
End Class
