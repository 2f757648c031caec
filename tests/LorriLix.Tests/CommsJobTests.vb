Imports System.Collections.Concurrent
Imports System.Net.Sockets
Imports System.Reflection

' The Email tab, a customer's single email and the knowledge base, run through the program
' (ProgramDriver) as its user runs them. Mail goes to Debian's SMTP sink, as under the start command.
<Collection("SQL Server")>
Public Class CommsJobTests
    ''' <summary>
    ''' The shared SQL Server fixture, passed to ProgramDriver.Run by every test here.
    ''' </summary>
    Private ReadOnly fixture As SqlServerFixture

    Public Sub New(fixture As SqlServerFixture)
        Me.fixture = fixture
    End Sub

    ' python3-aiosmtpd on a free port; every line it prints (each mail's header and body) is kept.
    Private Class SmtpSink
        Implements IDisposable
        ''' <summary>
        ''' The port is found by binding a TcpListener to port 0 and stopping it, so the sink
        ''' process can then listen on it.
        ''' </summary>
        Public ReadOnly Port As Integer
        ''' <summary>
        ''' OutputDataReceived runs on another thread while the tests read, hence a concurrent
        ''' queue.
        ''' </summary>
        Public ReadOnly Lines As New ConcurrentQueue(Of String)
        Private ReadOnly sink As Process

        Public Sub New()
            Dim free As New TcpListener(Net.IPAddress.Loopback, 0)
            free.Start()
            Port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
            free.Stop()
            ' -u makes Python's output unbuffered, so each printed line reaches the handler as
            ' soon as it is written; -l gives the address and port to listen on.
            sink = New Process With {.StartInfo = New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l 127.0.0.1:" & Port) With {
                .UseShellExecute = False, .RedirectStandardOutput = True}}
            ' A Nothing Data marks the end of the output stream and is not queued.
            AddHandler sink.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing Then Lines.Enqueue(e.Data)
            sink.Start()
            sink.BeginOutputReadLine()
            ' The sink is polled up to 100 times, 100 ms apart (about 10 s), until it accepts a
            ' connection. After that the constructor returns, whether or not the sink was reached.
            For i = 1 To 100
                Try
                    Using New TcpClient("127.0.0.1", Port)
                    End Using
                    Exit For
                Catch ex As SocketException
                    Threading.Thread.Sleep(100)
                End Try
            Next
        End Sub

        ' The lines starting with the text, once as many as expected have come (or after 10 s).
        Public Function Seen(start As String, expected As Integer) As String()
            ' Each try re-reads the whole queue. After 100 tries, what was found is returned even
            ' if short, so the caller's assertion shows the shortfall.
            Dim found = Lines.Where(Function(l) l.StartsWith(start)).ToArray()
            For i = 1 To 100
                If found.Length >= expected Then Exit For
                Threading.Thread.Sleep(100)
                found = Lines.Where(Function(l) l.StartsWith(start)).ToArray()
            Next
            Return found
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' The process is killed and waited for, so it has exited before the next test starts
            ' another sink.
            sink.Kill()
            sink.WaitForExit()
        End Sub
    End Class

    Private Shared Function NewCustomer(name As String) As Integer
        Dim db = LorriLix.My.Settings.Database1ConnectionString
        Dim id = CInt(ProgramDriver.Scalar(db, "NewCustomer"))
        ProgramDriver.Execute(db, "UPDATE Customers SET CustomerName = '" & name & "', Email = '" & name.ToLower() & "@example.com' WHERE CustID = " & id)
        Return id
    End Function

    ' A file alone in a new folder: Mono's file dialog, clicked while it still lists a crowded folder such as
    ' /tmp, never closes.
    Private Shared Function NewAttachment() As String
        ' A random folder name gives each attachment a folder of its own.
        Dim file = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName, "report.txt")
        IO.File.WriteAllText(file, "report")
        Return file
    End Function

    ' The Email tab: a line removed from the recipients gets no mail; the preview and every mail
    ' fill the placeholders; each mail sent is kept in the history.
    <Fact>
    Public Sub BulkEmailGoesToTheCustomersLeftInTheList()
        Using sink As New SmtpSink()
            ProgramDriver.Run(fixture, Sub(main)
                                           For Each name In {"Acme", "Bravo", "Charlie"}
                                               NewCustomer(name)
                                           Next
                                           ' Mail goes to the sink's port with a helpdesk sender.
                                           main.mvarEmail = New LorriLix.Email(True, "127.0.0.1", False, "", "", CStr(sink.Port), "helpdesk@example.com")
                                           main.ToolStripComms.PerformClick()
                                           Dim comms = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContComms)
                                           ' The selection is cleared so only row 1 (Bravo) is
                                           ' removed, leaving Acme and Charlie.
                                           comms.CustomersDataGrid.ClearSelection()
                                           comms.CustomersDataGrid.Rows(1).Selected = True
                                           comms.ToolStripRemove.PerformClick()
                                           Assert.Equal("2 customers", comms.Count_lbl.Text)

                                           ' A file chosen in the dialog is listed once; the dialog cancelled next time adds nothing.
                                           comms.OFD.FileName = NewAttachment()
                                           ' Two answers are queued for the dialog's two openings,
                                           ' first Open and then Cancel.
                                           ProgramDriver.WhenOpens("Select file(s) to attach", Sub(dialog) ProgramDriver.Click(dialog, "Open"))
                                           ProgramDriver.WhenOpens("Select file(s) to attach", Sub(dialog) ProgramDriver.Click(dialog, "Cancel"))
                                           comms.ToolStripAddAttach.PerformClick()
                                           ' The dialog's one form is shown again: ticks while it is hidden let the driver answer it anew.
                                           ProgramDriver.Wait(300)
                                           comms.ToolStripAddAttach.PerformClick()
                                           ' The list holds exactly the one file: the cancelled
                                           ' dialog added nothing.
                                           Assert.Equal({comms.OFD.FileName}, comms.lstAttachment.Items.Cast(Of String)())
                                           comms.txtSubject.Text = "News"
                                           comms.txtMessage.Text = "Dear <Customer Name>"
                                           comms.ToolStripPreviewEmail.PerformClick()
                                           ' The preview fills <Customer Name> from the first
                                           ' customer left in the list: "Dear <Customer Name>"
                                           ' becomes "Dear Acme".
                                           Assert.Equal("Dear Acme", comms.txtMessage2.Text.Trim())
                                           ' Queued before Send because both boxes block it: the
                                           ' confirmation, then the notice that the mails went.
                                           ProgramDriver.WhenOpens("Send Emails?", Sub(box) ProgramDriver.Click(box, "Yes"))
                                           ProgramDriver.WhenOpens("Emails Sent", Sub(box) ProgramDriver.Click(box, "OK"))
                                           comms.ToolStripSend.PerformClick()
                                           ' One history row is kept per mail sent: two customers
                                           ' give 2.
                                           Assert.Equal(2, CInt(ProgramDriver.Scalar(LorriLix.My.Settings.Database1ConnectionString, "SELECT COUNT(*) FROM EmailHistory")))
                                       End Sub)
            ' The sink prints each mail's headers in sending order, so the "To:" lines name the
            ' two customers left in the list.
            Assert.Equal({"To: acme@example.com", "To: charlie@example.com"}, sink.Seen("To:", 2))
            Assert.Equal({"Dear Acme", "Dear Charlie"}, sink.Seen("Dear", 2))
        End Using
    End Sub

    ' Lite: with 100 emails in the history, Send says so and asks nothing more.
    <Fact>
    Public Sub LiteSendsNoMoreThan100Emails()
        ProgramDriver.Run(fixture, Sub(main)
                                       Dim db = LorriLix.My.Settings.Database1ConnectionString
                                       Dim id = NewCustomer("Acme")
                                       ' 100 history rows are written directly, so the history is
                                       ' full before Send is pressed.
                                       For i = 1 To 100
                                           ProgramDriver.Execute(db, "INSERT INTO EmailHistory (CustID, Subject) VALUES (" & id & ", 'Old')")
                                       Next
                                       ' Port 25 is given, but Send is expected to stop at the
                                       ' message before any mail goes out.
                                       main.mvarEmail = New LorriLix.Email(True, "127.0.0.1", False, "", "", "25", "helpdesk@example.com")
                                       main.ToolStripComms.PerformClick()
                                       Dim comms = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContComms)
                                       Dim told = False
                                       ' Only the "LorriLix" box is answered; told proves it
                                       ' appeared.
                                       ProgramDriver.WhenOpens("LorriLix", Sub(box)
                                                                               told = True
                                                                               ProgramDriver.Click(box, "OK")
                                                                           End Sub)
                                       comms.ToolStripSend.PerformClick()
                                       Assert.True(told)
                                       ' The count stays at 100, so no mail was logged.
                                       Assert.Equal(100, CInt(ProgramDriver.Scalar(db, "SELECT COUNT(*) FROM EmailHistory")))
                                   End Sub)
    End Sub

    ' A new email from a customer's Email History tab is sent to that customer and saved; sent
    ' again, after a failed send or a sent one, it carries its recipient and attachment once.
    <Fact>
    Public Sub EmailFromTheHistoryTabIsSentAndSaved()
        ' The attachment is made before the sink starts, and is reused for every send.
        Dim attachment = NewAttachment()
        Using sink As New SmtpSink()
            ProgramDriver.Run(fixture, Sub(main)
                                           main.mvarEmail = New LorriLix.Email(True, "127.0.0.1", False, "", "", CStr(sink.Port), "helpdesk@example.com")
                                           main.Open_customer(NewCustomer("Bravo"))
                                           Dim customer = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContCustomer)
                                           ' The work is posted with BeginInvoke, so it runs on
                                           ' the UI thread after the Email form is shown, not
                                           ' inside the open notification.
                                           ProgramDriver.WhenOpens("Email", Sub(form) form.BeginInvoke(Sub()
                                                                                                          Dim email = DirectCast(form, LorriLix.frmEmail)
                                                                                                          email.txtSubject.Text = "Your account"
                                                                                                          email.txtMessage.Text = "Hello Bravo"
                                                                                                          ' Chosen in the dialog, then the dialog cancelled: the file is listed once.
                                                                                                          email.OFD.FileName = attachment
                                                                                                          ProgramDriver.WhenOpens("Select file(s) to attach", Sub(dialog) ProgramDriver.Click(dialog, "Open"))
                                                                                                          ProgramDriver.WhenOpens("Select file(s) to attach", Sub(dialog) ProgramDriver.Click(dialog, "Cancel"))
                                                                                                          email.ToolStripAddAttach.PerformClick()
                                                                                                          ProgramDriver.Wait(300)
                                                                                                          email.ToolStripAddAttach.PerformClick()
                                                                                                          ' A listener started and then stopped leaves a port
                                                                                                          ' nobody listens on, so the first send fails to
                                                                                                          ' connect.
                                                                                                          Dim closed As New TcpListener(Net.IPAddress.Loopback, 0)
                                                                                                          closed.Start()
                                                                                                          main.mvarEmail = New LorriLix.Email(True, "127.0.0.1", False, "", "", CStr(CType(closed.LocalEndpoint, Net.IPEndPoint).Port), "helpdesk@example.com")
                                                                                                          closed.Stop()
                                                                                                          email.ToolStripSend.PerformClick()
                                                                                                          ' The mail settings point at the sink again, and two
                                                                                                          ' more sends both reach it.
                                                                                                          main.mvarEmail = New LorriLix.Email(True, "127.0.0.1", False, "", "", CStr(sink.Port), "helpdesk@example.com")
                                                                                                          email.ToolStripSend.PerformClick()
                                                                                                          email.ToolStripSend.PerformClick()
                                                                                                          ' Save & Close ends the form, and with it the
                                                                                                          ' ToolStripNewEmail click below.
                                                                                                          email.ToolStripSaveClose.PerformClick()
                                                                                                      End Sub))
                                           ' The answers are queued in the order the boxes are
                                           ' expected to open. For the failed send, Yes then OK.
                                           ' For each of the two good sends, Yes and then "Email
                                           ' Sent" OK. All are queued before the click, which
                                           ' blocks until the form closes.
                                           ProgramDriver.WhenOpens("LorriLix", Sub(box) ProgramDriver.Click(box, "Yes"))
                                           ProgramDriver.WhenOpens("LorriLix", Sub(box) ProgramDriver.Click(box, "OK"))
                                           For i = 1 To 2
                                               ProgramDriver.WhenOpens("LorriLix", Sub(box) ProgramDriver.Click(box, "Yes"))
                                               ProgramDriver.WhenOpens("Email Sent", Sub(box) ProgramDriver.Click(box, "OK"))
                                           Next
                                           customer.ToolStripNewEmail.PerformClick()
                                           ' The saved email carries the subject typed in the
                                           ' form.
                                           Assert.Equal("Your account", ProgramDriver.Scalar(LorriLix.My.Settings.Database1ConnectionString, "SELECT Subject FROM EmailHistory"))
                                       End Sub)
            ' Both good sends reach the sink, each addressed to Bravo only once.
            Assert.Equal({"To: bravo@example.com", "To: bravo@example.com"}, sink.Seen("To:", 2))
            ' The sink's output is joined and split on its "MESSAGE FOLLOWS" marker, so mails(1)
            ' and mails(2) hold the first and second mail and mails(0) the output before them.
            Dim mails = String.Join(vbLf, sink.Lines).Split({"MESSAGE FOLLOWS"}, StringSplitOptions.None)
            ' Splitting on "filename=" gives 2 parts when it occurs once, so each mail carries a
            ' single attachment.
            Assert.Equal(2, mails(1).Split({"filename="}, StringSplitOptions.None).Length)
            Assert.Equal(2, mails(2).Split({"filename="}, StringSplitOptions.None).Length)
        End Using
    End Sub

    ' A new article saved and then cancelled stays; the list finds it; the attachment deleted is
    ' the one selected in the grid; the print preview opens in the report viewer.
    <Fact>
    Public Sub KnowledgeBaseArticleIsKeptFoundAndPrinted()
        ProgramDriver.Run(fixture, Sub(main)
                                       main.mnuKB.PerformClick()
                                       Dim list = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContKnowledge)
                                       list.cmdNewKbase.PerformClick()
                                       Dim article = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContKbase)
                                       article.txtHeading.Text = "Printer offline"
                                       article.txtDescription.Text = "Restart the spooler"
                                       article.btnSave.PerformClick()
                                       ' Cancel after Save leaves the saved article in place.
                                       article.btnCancel.PerformClick()
                                       ' DoEvents lets the queued UI messages from the save and
                                       ' cancel run before the list is filtered.
                                       Windows.Forms.Application.DoEvents()

                                       list.Filter_txt.Text = "printer"
                                       ' The filter runs on KeyUp, so the handler is invoked
                                       ' directly after the text is set. The lowercase "printer"
                                       ' is expected to match "Printer offline".
                                       GetType(LorriLix.ContKnowledge).GetMethod("Filter_txt_KeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {list.Filter_txt, New Windows.Forms.KeyEventArgs(Windows.Forms.Keys.R)})
                                       Assert.Equal("1 Knowledge Base Articles", list.Count_lbl.Text)

                                       list.cmdOpenKbase.PerformClick()
                                       article = DirectCast(main.SandDockManager1.ActiveTabbedDocument, LorriLix.ContKbase)
                                       For Each file In {"/tmp/a.txt", "/tmp/b.txt"}
                                           ' Two attachment rows are added through the tab's own
                                           ' table adapter, then reloaded with Fill for article 1
                                           ' so the grid shows both.
                                           article.AttachmentsTableAdapter.Insert(file, 0, 0, 1, Now.Date)
                                       Next
                                       article.AttachmentsTableAdapter.Fill(article.KBase.Attachments, 1)
                                       ' The current cell is moved to row 1 (b.txt), so Delete
                                       ' must remove that row and leave a.txt.
                                       article.MegaDataGridView2.CurrentCell = article.MegaDataGridView2.Rows(1).Cells(0)
                                       ProgramDriver.WhenOpens("Delete?", Sub(box) ProgramDriver.Click(box, "Yes"))
                                       article.btnDelete.PerformClick()
                                       Assert.Equal("/tmp/a.txt", ProgramDriver.Scalar(LorriLix.My.Settings.Database1ConnectionString, "SELECT AttachName FROM Attachments"))

                                       article.btnPrint.PerformClick()
                                       ' Print is expected to open a tab whose text is "Report
                                       ' Viewer".
                                       Assert.Equal("Report Viewer", main.SandDockManager1.ActiveTabbedDocument.Text)
                                   End Sub)
    End Sub
End Class
