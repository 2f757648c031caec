Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

' The Reports and Stats tabs as their user runs them (ProgramDriver), opened from frmMain's File menu.
<Collection("SQL Server")>
Public Class ReportsJobTests
    ''' <summary>
    ''' The shared SQL Server fixture of the collection; each ProgramDriver.Run takes a new database
    ''' from it, so every test starts from the schema script's data.
    ''' </summary>
    Private ReadOnly fixture As SqlServerFixture

    ''' <summary>
    ''' xUnit passes in the fixture of the "SQL Server" collection.
    ''' </summary>
    Public Sub New(fixture As SqlServerFixture)
        Me.fixture = fixture
    End Sub

    ' The first report of the list with a date range, a call ID and status Open: Print opens the Report
    ' Viewer with that report's file, its table in the current database and the formula built on screen.
    <Fact>
    Public Sub ReportsPrintOpensTheViewerWithTheBuiltFormula()
        ' The job runs on the driver's UI thread once the login as Administrator has been
        ' answered, with the default frmMain.
        ProgramDriver.Run(fixture, Sub(main)
                                       main.mnuReports.PerformClick()
                                       ' File > Reports opens the report builder as the active
                                       ' tab; its grid lists the reports, nine in a new database.
                                       Dim builder = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.contReportBuilder)
                                       Assert.Equal(9, builder.MegaDataGridView1.Rows.Count)
                                       ' Next moves from the list to the filter page of the report
                                       ' at the binding source's position, the first one just
                                       ' after opening.
                                       builder.btnNext.PerformClick()
                                       builder.optSelectedDates.Checked = True
                                       builder.dateFrom.Value = #3/1/2024#
                                       ' The formula below ends at 03/06, the day after this date,
                                       ' so calls logged at any time on March 5 still match.
                                       builder.DateTo.Value = #3/5/2024#
                                       ' The leading zeros are dropped: the formula compares
                                       ' callID with 42, and Open becomes statusID = 1.
                                       builder.txtCallID.Text = "000042"
                                       builder.cmbStatus.SelectedIndex = builder.cmbStatus.FindStringExact("Open")
                                       builder.btnPrint.PerformClick()
                                       Dim viewer = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContReportView)
                                       Assert.Equal("Report Viewer", viewer.Text)
                                       Dim report = DirectCast(viewer.rptViewer.ReportSource, ReportDocument)
                                       Dim database = New SqlConnectionStringBuilder(LorriLix.My.Settings.Database1ConnectionString).InitialCatalog
                                       ' The table's location carries the current database's name,
                                       ' so the report reads the fixture's new database and not
                                       ' one fixed in the report file.
                                       Assert.Equal(database & ".dbo.get_calls_all;1", report.Database.Tables(0).Location)
                                       ' The clauses are joined with " and " in the order date
                                       ' range, call ID, status.
                                       Assert.Equal("{get_calls_all;1.CallLoggedDate} >=#03/01/2024# and {get_calls_all;1.CallLoggedDate} <=#03/06/2024# and " &
                                                    "{get_calls_all;1.callID} = 42 and {get_calls_all;1.statusID} = 1", report.RecordSelectionFormula)
                                       ' Calls by Assigned Analyst reads get_calls, its assigned group filter too.
                                       builder.btnback.PerformClick()
                                       ' Back returns to the list; position 3, the fourth report,
                                       ' is the one the next Next opens.
                                       builder.ReportsBindingSource.Position = 3
                                       builder.btnNext.PerformClick()
                                       ' Choosing index 1 adds CallGroupID = 1 at the end of the
                                       ' formula.
                                       builder.cmbAssignedGroups.SelectedIndex = 1
                                       builder.btnPrint.PerformClick()
                                       ' Each Print opens a new viewer tab that becomes the active
                                       ' one, so the viewer is looked up again.
                                       viewer = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContReportView)
                                       Assert.EndsWith(" and {get_calls;1.CallGroupID} = 1", DirectCast(viewer.rptViewer.ReportSource, ReportDocument).RecordSelectionFormula)
                                   End Sub)
    End Sub

    ' Two calls logged today: the totals row counts them, a group's button lists them and opens the
    ' chosen one; a third call shows after Refresh; the brought-forward list is dated as its column.
    <Fact>
    Public Sub StatsCountCallsAndOpenOneFromTheList()
        ProgramDriver.Run(fixture, Sub(main)
                                       ' NewCustomer runs as the command text; its scalar result
                                       ' is the new customer's ID.
                                       Dim customer = CInt(ProgramDriver.Scalar(LorriLix.My.Settings.Database1ConnectionString, "NewCustomer"))
                                       ' New_call opens the call as the active tab, and Save &
                                       ' Close stores it and closes that tab.
                                       Dim logCall = Sub()
                                                         main.New_call(customer, "", "1", 0, True)
                                                         DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCall).cmdSaveClose.PerformClick()
                                                     End Sub
                                       logCall()
                                       logCall()
                                       main.mnuStats.PerformClick()
                                       Dim stats = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContStats)
                                       ' Row 0 is the totals row; after two calls, cells 5 and 7
                                       ' both read 2.
                                       Assert.Equal({"2", "2"}, {stats.StatsGrid.Rows(0).Cells(5).Value, stats.StatsGrid.Rows(0).Cells(7).Value})
                                       ' OnCellContentClick is protected, so reflection calls it
                                       ' to raise CellContentClick as a click on the button cell
                                       ' would; CurrentCell is set first so the handler sees that
                                       ' cell as selected.
                                       Dim click = Sub(row As Integer, column As Integer)
                                                       stats.StatsGrid.CurrentCell = stats.StatsGrid.Rows(row).Cells(column)
                                                       GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(stats.StatsGrid, {New DataGridViewCellEventArgs(column, row)})
                                                   End Sub
                                       ' FormattedValue is the count the group's button shows.
                                       Assert.Equal("2", stats.StatsGrid.Rows(1).Cells(5).FormattedValue)
                                       click(1, 5)
                                       Assert.StartsWith("2 calls logged between", stats.lblFilter.Text)
                                       Assert.EndsWith("for Administrators", stats.lblFilter.Text)
                                       ' Row 1 of the list is the second call logged, which opens
                                       ' as CA000002.
                                       stats.AllCallsGrid.CurrentCell = stats.AllCallsGrid.Rows(1).Cells(0)
                                       stats.Toolbar_opencall.PerformClick()
                                       Assert.Equal("CA000002", main.SandDockManager1.ActiveTabbedDocument.Name)
                                       main.SandDockManager1.ActiveTabbedDocument.Close()
                                       ' Back leaves the call list for the stats grid, where
                                       ' Refresh then counts the third call.
                                       stats.Toolbar_back.PerformClick()
                                       logCall()
                                       stats.btnRefresh.PerformClick()
                                       Assert.Equal("3", stats.StatsGrid.Rows(0).Cells(5).Value)
                                       ' The label is dated the day before DateFrom, as the
                                       ' brought-forward column is.
                                       click(0, 1)
                                       Assert.Equal("0 calls open as at (" & CStr(stats.DateFrom.Value.Date.AddDays(-1)) & ") for All groups", stats.lblFilter.Text)
                                   End Sub)
    End Sub
End Class
