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
End Class
