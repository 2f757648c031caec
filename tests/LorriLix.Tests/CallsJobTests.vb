Imports System.Reflection
Imports System.Windows.Forms

' The calls jobs as their user does them (ProgramDriver): the calls list, a new call edited and saved,
' Find Call, notes, closing and re-opening, reassigning, links and Refresh Data.
<Collection("SQL Server")>
Public Class CallsJobTests
    ''' <summary>
    ''' The shared database fixture of the "SQL Server" collection, which every test passes to
    ''' ProgramDriver.Run.
    ''' </summary>
    Private ReadOnly fixture As SqlServerFixture

    ''' <summary>
    ''' xUnit hands each test class of the collection the same fixture through this constructor.
    ''' </summary>
    Public Sub New(fixture As SqlServerFixture)
        Me.fixture = fixture
    End Sub

    ''' <summary>
    ''' Runs one SQL text through ProgramDriver.Scalar on the program's own connection string and
    ''' returns the first value. The tests use it for queries and for INSERT and UPDATE statements
    ''' alike. With the bare text "NewCustomer", its result is taken as the new customer's ID.
    ''' </summary>
    Private Shared Function Db(sql As String) As Object
        Return ProgramDriver.Scalar(LorriLix.My.Settings.Database1ConnectionString, sql)
    End Function

    ' A call for a new customer, logged as Create Call does, in its tab.
    Private Shared Function NewCall(main As LorriLix.frmMain) As LorriLix.ContCall
        ' The customer ID comes from Db("NewCustomer"), and the remaining arguments are passed as
        ' they stand. The next line takes the active tabbed document as the new call tab, so
        ' New_call is relied on to leave that tab active.
        main.New_call(CInt(Db("NewCustomer")), "", "1", 0, True)
        Return DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCall)
    End Function

    ' What the user types goes to the focused control; a tool strip click leaves the focus there.
    Private Shared Sub Type(tab As LorriLix.ContCall, box As Control, text As String)
        ' Focus comes first so the text lands in the focused control as a typed edit would, and
        ' stays focused when a tool strip button is then clicked.
        box.Focus()
        box.Text = text
    End Sub

    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        ' Calls a non-public instance method by name through reflection, such as
        ' OnSelectionChangeCommitted or OnKeyPress. This fires events that setting a property
        ' alone would not raise. If no method of that name exists, GetMethod returns Nothing and
        ' the Invoke call throws.
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    ' The list paints its traffic lights, finds the typed text by column, and Refresh Data brings in
    ' a call logged since, coloured by its severity.
    <Fact>
    Public Sub CallsListShowsLightsFindsColumnHitsAndRefreshes()
        ProgramDriver.Run(fixture, Sub(main)
                                       ' Only one call exists at this point, so after Save & Close
                                       ' it is call 1 and the only row of the list.
                                       Dim tab = NewCall(main)
                                       Type(tab, tab.txtCallHeading, "Printer jams")
                                       tab.cmdSaveClose.PerformClick()
                                       main.mnuCalls.PerformClick()
                                       Dim calls = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCalls)
                                       ' The call was logged moments before, so its elapsed time
                                       ' starts with "0 Days", and its Traffic cell must hold an
                                       ' Image rather than text.
                                       Assert.StartsWith("0 Days", calls.DataGrid_calls.Rows(0).Cells("Elapsed").FormattedValue.ToString())
                                       Assert.IsAssignableFrom(Of Drawing.Image)(calls.DataGrid_calls.Rows(0).Cells("Traffic").Value)
                                       Assert.True(calls.Filter_txt.Width > 0)
                                       ' The filter text is lowercase while the heading is
                                       ' "Printer jams"; the results strip reports the hit per
                                       ' column with its count in brackets, one hit giving
                                       ' "CallHeading ( 1)".
                                       calls.Filter_txt.Text = "jams"
                                       calls.btnRunFilter.PerformClick()
                                       Assert.Contains(calls.Selected_results.Items.Cast(Of ToolStripItem)(), Function(i) i.Text = "CallHeading ( 1)")
                                       ' The row goes in by SQL, not through the program, so the
                                       ' open grid cannot know of it until Refresh Data reloads.
                                       ' The test treats SeverityID 3 as the High severity.
                                       Db("INSERT INTO Calls (CustomerID, ContactID, SeverityID, StatusID, CallHeading, CallLoggedDate, CallAnalystID, CallGroupID, SLAHours) VALUES (1, 0, 3, 1, 'Later', GETDATE(), 1, 1, 40)")
                                       ' The filter is cleared first so the refreshed grid shows
                                       ' every call: the saved one plus the inserted one makes 2.
                                       calls.Filter_txt.Text = ""
                                       main.RefreshData.PerformClick()
                                       Assert.Equal(2, calls.DataGrid_calls.Rows.Count)
                                       ' The High call's cells are painted in High's colour, red, once it is not selected.
                                       Dim high = calls.DataGrid_calls.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("SeverityID").Value) = 3)
                                       ' A selected row is painted in the selection colour, which
                                       ' would hide the severity colour being checked.
                                       calls.DataGrid_calls.ClearSelection()
                                       Using shown As New Drawing.Bitmap(calls.DataGrid_calls.Width, calls.DataGrid_calls.Height)
                                           ' The whole grid is drawn into a bitmap the size of the
                                           ' grid, so cell rectangles from GetCellDisplayRectangle
                                           ' map to the same pixel coordinates.
                                           calls.DataGrid_calls.DrawToBitmap(shown, New Drawing.Rectangle(Drawing.Point.Empty, shown.Size))
                                           Dim cell = calls.DataGrid_calls.GetCellDisplayRectangle(calls.DataGrid_calls.Columns("CallHeading").Index, high.Index, False)
                                           ' The pixel is sampled 3 pixels inside the heading
                                           ' cell's right edge at half its height, away from the
                                           ' left-aligned text. Comparing ToArgb values makes
                                           ' alpha count as well.
                                           Assert.Equal(Drawing.Color.FromArgb(238, 149, 151).ToArgb(), shown.GetPixel(cell.Right - 3, cell.Top + cell.Height \ 2).ToArgb())
                                       End Using
                                   End Sub)
    End Sub

    ' Heading and description typed, severity changed (its SLA hours follow) and saved with the
    ' description still focused; closing a new call unsaved asks, and No removes it.
    <Fact>
    Public Sub NewCallIsSavedWithWhatIsTypedAndDiscardedUnsaved()
        ProgramDriver.Run(fixture, Sub(main)
                                       Dim tab = NewCall(main)
                                       Type(tab, tab.txtCallHeading, "Printer jams")
                                       Type(tab, tab.txtCallDescription, "Floor 2")
                                       ' Focus returns True only if the combo could take the
                                       ' focus. Asserting it makes the selection below happen on
                                       ' the focused control as a user's choice would.
                                       Assert.True(tab.cboPriority.Focus())
                                       tab.cboPriority.SelectedIndex = 2
                                       ' Setting SelectedIndex in code does not raise
                                       ' SelectionChangeCommitted, which fires only on a user's
                                       ' choice, so it is raised here. The handler behind it is
                                       ' what makes the SLA hours follow. Index 2 is expected to
                                       ' be saved as SeverityID 3.
                                       Raise(tab.cboPriority, "OnSelectionChangeCommitted", EventArgs.Empty)
                                       ' Save Call stores the call but leaves the tab open, which
                                       ' is why the tab is closed by hand afterwards.
                                       tab.cmdSaveCall.PerformClick()
                                       Assert.Equal("Floor 2", Db("SELECT CallDesc FROM Calls WHERE CallHeading = 'Printer jams' AND SeverityID = 3"))
                                       ' The query has no WHERE clause; only one call exists here,
                                       ' so the single value is this call's SLA hours.
                                       Assert.Equal(4, Db("SELECT SLAHours FROM Calls"))
                                       tab.Close()
                                       Dim discarded = NewCall(main)
                                       Type(discarded, discarded.txtCallHeading, "Never mind")
                                       ' The handler is queued before Close because the "Unsaved
                                       ' Changes" box blocks Close until it is answered.
                                       ProgramDriver.WhenOpens("Unsaved Changes", Sub(box) ProgramDriver.Click(box, "No"))
                                       discarded.Close()
                                       ' A count of 1 means only the saved call remains once No
                                       ' was chosen for the second one.
                                       Assert.Equal(1, Db("SELECT COUNT(*) FROM Calls"))
                                   End Sub)
    End Sub

    ' A call number typed in the toolbar's Find Call box and Enter open that call's tab.
    <Fact>
    Public Sub FindCallBoxOpensTheCall()
        ProgramDriver.Run(fixture, Sub(main)
                                       ' The call is created and its tab closed, so call 1 exists
                                       ' but is not the active document; only the Find Call box
                                       ' can make it active again.
                                       NewCall(main).Close()
                                       main.txtOpenCall.Text = "1"
                                       ' ChrW(13) is Enter, raised on the ToolStripTextBox's inner
                                       ' TextBox. The tab opened is named "CA" plus the call ID
                                       ' padded to six digits, so 1 gives "CA000001".
                                       Raise(main.txtOpenCall.TextBox, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                                       Assert.Equal("CA000001", main.SandDockManager1.ActiveTabbedDocument.Name)
                                   End Sub)
    End Sub

    ' Add Note stores a blank note at once; Edit and Update Note store its text.
    <Fact>
    Public Sub NoteIsAddedAndEdited()
        ProgramDriver.Run(fixture, Sub(main)
                                       Dim tab = NewCall(main)
                                       tab.btnAddNote.PerformClick()
                                       tab.txtNoteDescription.Text = "Rollers cleaned"
                                       ' The first Update stores "Rollers cleaned" in the note
                                       ' that Add Note created; Edit then reopens that note for
                                       ' the second text.
                                       tab.btnUpdateNote.PerformClick()
                                       tab.btnEditnote.PerformClick()
                                       tab.txtNoteDescription.Text = "Drum replaced"
                                       tab.btnUpdateNote.PerformClick()
                                       ' The note read back for call 1 must hold the latest text,
                                       ' so Update Note after Edit changes the stored note's text.
                                       Assert.Equal("Drum replaced", Db("SELECT NoteDescription FROM Call_Notes WHERE Call_ID = 1"))
                                   End Sub)
    End Sub

    ' Close Call stamps the closure with the notes typed; Re-open clears it and refills the call
    ' (the issue list is bound again).
    <Fact>
    Public Sub CallIsClosedAndReopened()
        ProgramDriver.Run(fixture, Sub(main)
                                       Dim tab = NewCall(main)
                                       ' Close Call alone stores nothing checked here; the closure
                                       ' notes are typed next, and Save Call writes the closure.
                                       tab.cmdCloseCall.PerformClick()
                                       Type(tab, tab.txtCallClosureNotes, "Fixed")
                                       tab.cmdSaveCall.PerformClick()
                                       ' One query checks the whole closure: StatusID 0, closure
                                       ' analyst 1, a closure date set, and the typed notes.
                                       Assert.Equal("Fixed", Db("SELECT CallClosureNotes FROM Calls WHERE StatusID = 0 AND CallClosureAnalystID = 1 AND CallClosureDate IS NOT NULL"))
                                       ' Queued before the click, because the "Re-open?" box
                                       ' blocks the click until it is answered.
                                       ProgramDriver.WhenOpens("Re-open?", Sub(box) ProgramDriver.Click(box, "Yes"))
                                       tab.cmdReopenCall.PerformClick()
                                       ' After re-opening, the same call has its closure date back
                                       ' to NULL and StatusID 1.
                                       Assert.Equal(1, Db("SELECT StatusID FROM Calls WHERE CallClosureDate IS NULL"))
                                       ' The issue box shows "General" again only if the refill
                                       ' bound the issue list anew.
                                       Assert.Equal("General", tab.cboIssue.Text)
                                   End Sub)
    End Sub

    ' Reassigning in the call tab saves the analyst and, with e-mail on, offers to tell them; analyst 1
    ' has no address (an empty one), which the program says.
    <Fact>
    Public Sub CallIsReassignedAndTheAnalystWithoutAddressIsSaidSo()
        ProgramDriver.Run(fixture, Sub(main)
                                       ' One call is created and its tab closed, so call 1 is
                                       ' reopened fresh below with its changed analyst.
                                       NewCall(main).Close()
                                       ' Bob is the second user, and the test treats his ID as 2.
                                       Db("INSERT INTO Users (User_Name, Password, Group_ID, Connected) VALUES ('Bob', 'bob', 1, 0)")
                                       ' Moving every call to analyst 2 makes the later choice of
                                       ' Administrator (analyst 1) a real change.
                                       Db("UPDATE Calls SET CallAnalystID = 2")
                                       main.Open_call(1)
                                       Dim tab = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCall)
                                       ' With the first argument True, e-mail is on, so
                                       ' reassigning offers to tell the analyst. Port 25 on the
                                       ' loopback address is given, though this test expects no
                                       ' mail to go out.
                                       main.mvarEmail = New LorriLix.Email(True, "127.0.0.1", False, "", "", "25", "")
                                       Dim told = False
                                       ' Administrator's address is empty; Bob's is NULL, as Add User leaves it. Each gets the message.
                                       Dim reassignTo = Sub(reassign As ToolStripDropDownItem, analyst As String)
                                                            told = False
                                                            ProgramDriver.WhenOpens("LorriLix", Sub(box) ProgramDriver.Click(box, "Yes"))
                                                            ProgramDriver.WhenOpens("Email Analyst?", Sub(box) ProgramDriver.Click(box, "Yes"))
                                                            ProgramDriver.WhenOpens("No Email Found", Sub(box)
                                                                                                        told = True
                                                                                                        ProgramDriver.Click(box, "OK")
                                                                                                    End Sub)
                                                            ' The analysts are listed in the submenu of the
                                                            ' Reassign menu's first item and are picked by their
                                                            ' displayed name.
                                                            DirectCast(reassign.DropDownItems(0), ToolStripMenuItem).DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = analyst).PerformClick()
                                                            Assert.True(told)
                                                        End Sub
                                       reassignTo(tab.mnuReassign, "Administrator")
                                       ' Only one call exists, so the single CallAnalystID read
                                       ' back is the reassigned call's.
                                       Assert.Equal(1, Db("SELECT CallAnalystID FROM Calls"))
                                       ' Bob, from the tab and from the list.
                                       reassignTo(tab.mnuReassign, "Bob")
                                       main.mnuCalls.PerformClick()
                                       Dim calls = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCalls)
                                       ' The list's Reassign acts on the selected row, so the one
                                       ' call's row is selected before reassigning from the list.
                                       calls.DataGrid_calls.Rows(0).Selected = True
                                       reassignTo(calls.mnuReassign, "Bob")
                                   End Sub)
    End Sub

    ' Reassigning the second call of the list e-mails its new analyst that call's number, though the
    ' refreshed list has the first row selected again.
    <Fact>
    Public Sub ListReassignEmailsTheAnalystTheReassignedCall()
        ' Port 0 lets the system pick a free loopback port, read back below from LocalEndpoint.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim mail As String = ""
        ' A minimal SMTP server on a background task: it accepts one client and greets with 220.
        ' It answers 250 to each command line, and after DATA it answers 354 and collects lines
        ' into mail. The loop ends on QUIT or when the client disconnects.
        Dim sink = Threading.Tasks.Task.Run(Sub()
                                                 Using client = listener.AcceptTcpClient(), stream = client.GetStream(), reader As New IO.StreamReader(stream), writer As New IO.StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                                                     writer.WriteLine("220 sink")
                                                     Dim line = reader.ReadLine()
                                                     Do Until line Is Nothing OrElse line.StartsWith("QUIT")
                                                         If line = "DATA" Then
                                                             writer.WriteLine("354 go on")
                                                             ' Lines are appended up to and including the lone
                                                             ' "." that ends the message body.
                                                             Do Until line = "."
                                                                 line = reader.ReadLine()
                                                                 mail &= line & vbLf
                                                             Loop
                                                         End If
                                                         writer.WriteLine("250 ok")
                                                         line = reader.ReadLine()
                                                     Loop
                                                     writer.WriteLine("221 bye")
                                                 End Using
                                             End Sub)
        ProgramDriver.Run(fixture, Sub(main)
                                       ' Bob is given an address here so the reassignment mail can
                                       ' actually be sent; he is taken to have ID 2.
                                       Db("INSERT INTO Users (User_Name, Password, Email, Group_ID, Connected) VALUES ('Bob', 'bob', 'bob@example.test', 1, 0)")
                                       ' Two calls are saved, IDs 1 and 2. Row 1 of the list is
                                       ' expected to be call 2, as the assertion on CallAnalystID
                                       ' shows.
                                       NewCall(main).cmdSaveClose.PerformClick()
                                       NewCall(main).cmdSaveClose.PerformClick()
                                       ' The mail settings point at the listener's own port, with
                                       ' a sender address set.
                                       main.mvarEmail = New LorriLix.Email(True, "127.0.0.1", False, "", "", CStr(CType(listener.LocalEndpoint, Net.IPEndPoint).Port), "help@example.test")
                                       main.mnuCalls.PerformClick()
                                       Dim calls = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCalls)
                                       calls.DataGrid_calls.Rows(1).Selected = True
                                       ProgramDriver.WhenOpens("LorriLix", Sub(box) ProgramDriver.Click(box, "Yes"))
                                       ProgramDriver.WhenOpens("Email Analyst?", Sub(box) ProgramDriver.Click(box, "Yes"))
                                       DirectCast(calls.mnuReassign.DropDownItems(0), ToolStripMenuItem).DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = "Bob").PerformClick()
                                       ' Only call 2 moves to Bob, so the reassignment acted on
                                       ' the row selected before the click.
                                       Assert.Equal(2, Db("SELECT CallID FROM Calls WHERE CallAnalystID = 2"))
                                   End Sub)
        ' The sink finishes only after QUIT or a disconnect, so a True result within 10 seconds
        ' means the whole conversation ended and mail holds it.
        Assert.True(sink.Wait(10000))
        listener.Stop()
        ' The subject carries the call ID padded to six digits, 2 giving 000002.
        Assert.Contains("Subject: You have been assigned the following call ID 000002", mail)
    End Sub

    ' Add Link > Customer offers the customers; OK links the chosen one to the call.
    <Fact>
    Public Sub CustomerIsLinkedToTheCall()
        ProgramDriver.Run(fixture, Sub(main)
                                       Dim tab = NewCall(main)
                                       ' The handler is queued before the click because the "Add
                                       ' Link" dialog blocks until OK is pressed; OK accepts the
                                       ' customer the dialog offers.
                                       ProgramDriver.WhenOpens("Add Link", Sub(dialog) ProgramDriver.Click(dialog, "OK"))
                                       tab.mnuLinkCustomer.PerformClick()
                                       ' The new link row points at call 1 with type 'CUST' and is
                                       ' the first link, ID 1. The binding source's count of 1
                                       ' shows the tab reloaded its links.
                                       Assert.Equal(1, Db("SELECT ID FROM Links WHERE CallID = 1 AND Type = 'CUST'"))
                                       Assert.Equal(1, tab.LinksBindingSource.Count)
                                   End Sub)
    End Sub
    ' A customer with contacts Ann (1) and Ben (2), and issue group 2 Hardware with issues 2 Printer and
    ' 3 Screen; a call of it saved, with Ben and Hardware / Printer; returns the call's tab.
    Private Shared Function HardwareCall(main As LorriLix.frmMain) As LorriLix.ContCall
        ' The contacts are inserted in order, so they are taken to get IDs 1 and 2. The group
        ' after the existing one gets ID 2, and its issues get IDs 2 and 3, as the comment above
        ' lists.
        Dim cust = CInt(Db("NewCustomer"))
        Db("INSERT INTO Contacts (ContactName, CustId, Phone) VALUES ('Ann', " & cust & ", '0100'), ('Ben', " & cust & ", '0200')")
        Db("INSERT INTO IssueGroups (IssueGroupName) VALUES ('Hardware')")
        Db("INSERT INTO Issues (IssueGroupID, IssueName) VALUES (2, 'Printer'), (2, 'Screen')")
        ' Unlike NewCall, the fourth argument here is 2; the later test expects the saved call's
        ' ContactID to be 2 (Ben).
        main.New_call(cust, "", "1", 2, True)
        DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCall).cmdSaveClose.PerformClick()
        ' The issue group and issue are set by SQL rather than through the tab, then the call is
        ' reopened so the tab loads them from the database.
        Db("UPDATE Calls SET IssueGroupID = 2, IssueID = 2")
        main.Open_call(1)
        Return DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCall)
    End Function

    ' A call of the customer's second contact, issue Hardware / Printer and a call drop-down field set
    ' to its second value reopens showing them, and Save keeps them.
    <Fact>
    Public Sub ReopenedCallShowsItsContactIssueAndCustomValue()
        ProgramDriver.Run(fixture, Sub(main)
                                       ' Custom field 1 of the call form is made an enabled field
                                       ' of Type 1 labelled "Site"; the test uses it as a
                                       ' drop-down.
                                       Db("UPDATE CustomFields SET Text = 'Site', Type = 1, Enabled = 1 WHERE FormName = 'ContCall' AND FieldNumber = 1")
                                       Dim dropDown = Db("SELECT DropDown_ID FROM CustomFields WHERE FormName = 'ContCall' AND FieldNumber = 1")
                                       ' Each value has display text and a stored value, so
                                       ' 'South' is shown where 'S' is stored.
                                       Db("INSERT INTO DropDownValues (DropDown_ID, Text, Value) VALUES (" & dropDown & ", 'North', 'N'), (" & dropDown & ", 'South', 'S')")
                                       ' The main form's cached custom field tables are filled
                                       ' again so a call tab opened afterwards sees the new field
                                       ' and values.
                                       main.CustomFieldsTableAdapter1.Fill(main.DsCustomFields1.CustomFields)
                                       main.DropDownValuesTableAdapter1.Fill(main.DsCustomFields1.DropDownValues)
                                       HardwareCall(main).Close()
                                       ' The stored value 'S' is set directly, so reopening must
                                       ' turn it back into the display text "South".
                                       Db("UPDATE Calls SET Custom1 = 'S'")
                                       main.Open_call(1)
                                       Dim tab = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCall)
                                       Assert.Equal("Ben", tab.cboContacts.Text)
                                       Assert.Equal("0200", tab.txtContactPhone.Text)
                                       Assert.Equal("Hardware", tab.cboIssueGroup.Text)
                                       Assert.Equal("Printer", tab.cboIssue.Text)
                                       ' CustomControls(0) is the control of the one enabled
                                       ' custom field.
                                       Assert.Equal("South", tab.CustomFieldPanel1.CustomControls(0).Text)
                                       tab.cmdSaveClose.PerformClick()
                                       ' Save & Close must write back what was shown: contact 2,
                                       ' group 2, issue 2 and 'S'.
                                       Assert.Equal(1, Db("SELECT COUNT(*) FROM Calls WHERE ContactID = 2 AND IssueGroupID = 2 AND IssueID = 2 AND Custom1 = 'S'"))
                                   End Sub)
    End Sub

    ' An untouched call tab closes without asking; picking another issue group sets the group's first
    ' issue, which Save stores though the issue box never had the focus.
    <Fact>
    Public Sub UntouchedTabClosesQuietlyAndIssueGroupChangeSavesItsFirstIssue()
        ProgramDriver.Run(fixture, Sub(main)
                                       ' The handler only records that the box was asked; if no
                                       ' box opens, asked stays False and the assertion passes.
                                       Dim asked = False
                                       ProgramDriver.WhenOpens("Unsaved Changes", Sub(box)
                                                                                      asked = True
                                                                                      ProgramDriver.Click(box, "No")
                                                                                  End Sub)
                                       HardwareCall(main).Close()
                                       Assert.False(asked)
                                       main.Open_call(1)
                                       Dim tab = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCall)
                                       ' The group combo is focused first so the change happens as
                                       ' on a user's focused edit.
                                       Assert.True(tab.cboIssueGroup.Focus())
                                       ' Index 0 is expected to be group 1 (General), whose first
                                       ' issue, General with ID 1, fills the issue box.
                                       tab.cboIssueGroup.SelectedIndex = 0
                                       Assert.Equal("General", tab.cboIssue.Text)
                                       tab.cmdSaveCall.PerformClick()
                                       ' Save must store group 1 and issue 1, even though the
                                       ' issue box never took the focus.
                                       Assert.Equal(1, Db("SELECT COUNT(*) FROM Calls WHERE IssueGroupID = 1 AND IssueID = 1"))
                                   End Sub)
    End Sub
End Class
