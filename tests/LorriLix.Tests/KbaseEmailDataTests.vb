Imports System.Data
Imports System.Data.SqlClient

' The knowledge-base, e-mail and report-list adapters, called as ContKnowledge, ContKbase, ContComms,
' frmEmail, ContCustomer and contReportBuilder call them, on databases made by the schema script.
<Collection("SQL Server")>
Public Class KbaseDataTests
    ''' <summary>
    ''' Used only for the direct Links inserts, on the same database the adapters use.
    ''' </summary>
    Private ReadOnly connection As String
    ''' <summary>
    ''' The article tests read all their tables into this one DataSet, so each Fill replaces the
    ''' rows of one table.
    ''' </summary>
    Private ReadOnly kbase As New LorriLix.KBase()
    Private ReadOnly articles As New LorriLix.KBaseTableAdapters.KbaseTableAdapter()

    Public Sub New(server As SqlServerFixture)
        connection = server.NewDatabase()
    End Sub

    <Fact>
    Public Sub NewArticleIsFoundSavedAndDeleted()
        ' ContKnowledge New: Insert_Kbase gives the KB_ID that the article tab opens.
        Dim Result As Integer = articles.Insert_Kbase("", "", "", "Administrator", Now, "Administrator", Now)
        articles.FillByKbaseID(kbase._Kbase, Result)
        Assert.Equal(1, kbase._Kbase.Count)
        Assert.Equal("Administrator", kbase._Kbase(0).CreatedBy)

        ' ContKbase Save of an existing article keeps its creation, stamps the amendment.
        Dim created = kbase._Kbase(0).CreatedOn
        ' The first argument is the KB_ID; the creator and creation time are passed back
        ' unchanged, while the amender and time are new.
        articles.Update_Kbase(Result, "Printer offline", "Restart the spooler", "", "Administrator", created, "Analyst", Now)
        ' On a new database the unfiltered Fill still gives one row, so the update changed the
        ' existing article and added none.
        articles.Fill(kbase._Kbase)
        Assert.Equal(1, kbase._Kbase.Count)
        Assert.Equal("Printer offline", kbase._Kbase(0).Heading)
        Assert.Equal("Analyst", kbase._Kbase(0).AmendedBy)

        ' ContKnowledge Delete passes the row's KB_ID as it is (a Decimal in an Object).
        Dim current As Object = kbase._Kbase(0)("KB_ID")
        articles.Delete_Kbase(current)
        articles.FillByKbaseID(kbase._Kbase, Result)
        Assert.Empty(kbase._Kbase)
    End Sub

    <Fact>
    Public Sub AttachmentsAndLinksAreThoseOfTheArticle()
        Dim attachments As New LorriLix.KBaseTableAdapters.AttachmentsTableAdapter()
        Dim links As New LorriLix.KBaseTableAdapters.LinksTableAdapter()
        Dim kbId As Integer = articles.Insert_Kbase("", "", "", "Administrator", Now, "Administrator", Now)
        attachments.Insert("/tmp/manual.pdf", 0, 0, kbId, Now.Date)
        ' An attachment of the next KB_ID, so the Fill below must filter by article.
        attachments.Insert("/tmp/other.pdf", 0, 0, kbId + 1, Now.Date)
        Using cnn As New SqlConnection(connection), cmd As New SqlCommand(
            "INSERT INTO Links (CustID, CallID, KBID, Type, ID, Description) VALUES (0, 0, @KBID, 'CALL', 7, 'Call 7')", cnn)
            cmd.Parameters.AddWithValue("@KBID", kbId)
            cnn.Open()
            cmd.ExecuteNonQuery()
            ' The same parameterized command is run again with the next KB_ID, making a link that
            ' the article must not list.
            cmd.Parameters("@KBID").Value = kbId + 1
            cmd.ExecuteNonQuery()
        End Using

        attachments.Fill(kbase.Attachments, kbId)
        Assert.Equal("/tmp/manual.pdf", Assert.Single(kbase.Attachments).AttachName)
        links.Fill(kbase.Links, kbId)
        Assert.Equal(7, Assert.Single(kbase.Links).ID)

        ' The column is named in capitals; DataRow lookup finds a column that differs only in
        ' case.
        attachments.Delete(kbase.Attachments(0)("ATTACHID"))
        attachments.Fill(kbase.Attachments, kbId)
        Assert.Empty(kbase.Attachments)
        links.Delete(kbase.Links(0)("LINKID"))
        links.Fill(kbase.Links, kbId)
        Assert.Empty(kbase.Links)
    End Sub
End Class

<Collection("SQL Server")>
Public Class EmailDataTests
    Private ReadOnly emails As New LorriLix.DSEmails()
    Private ReadOnly history As New LorriLix.DSEmailsTableAdapters.EmailHistoryTableAdapter()

    Public Sub New(server As SqlServerFixture)
        server.NewDatabase()
    End Sub

    <Fact>
    Public Sub NewEmailListsInTheCustomersHistoryAndSaves()
        ' ContCustomer New Email, then frmEmail Load, Save and Cancel of a new email.
        Dim byCustomer As New LorriLix.DSEmailsTableAdapters.Get_Email_By_CustIDTableAdapter()
        Dim byId As New LorriLix.DSEmailsTableAdapters.Get_Email_By_EmailIDTableAdapter()
        ' Insert_Email returns the new EmailID; customer 42 is never created, so no customer row
        ' is needed.
        Dim lngEMAILID As Integer = history.Insert_Email(Now, 42, "jo@example.com", "", "", "", "")
        byCustomer.Fill(emails.Get_Email_By_CustID, 42)
        Assert.Equal(lngEMAILID, Assert.Single(emails.Get_Email_By_CustID).EmailID)
        byCustomer.Fill(emails.Get_Email_By_CustID, 43)
        Assert.Empty(emails.Get_Email_By_CustID)

        ' CInt("000042") is 42, the padded customer ID turned back into a number.
        byId.Update_Email(lngEMAILID, Now, CInt("000042"), "jo@example.com", "help@example.com", "Your call", "Fixed.", "a,b,")
        byId.Fill(emails.Get_Email_By_EmailID, lngEMAILID)
        Dim saved = Assert.Single(emails.Get_Email_By_EmailID)
        Assert.Equal("Your call", saved.Subject)
        Assert.Equal("Fixed.", saved.Body)
        Assert.Equal("a,b,", saved.Attachments)

        ' After the delete by EmailID, customer 42 has no e-mails.
        history.Delete(lngEMAILID)
        byCustomer.Fill(emails.Get_Email_By_CustID, 42)
        Assert.Empty(emails.Get_Email_By_CustID)
    End Sub

    <Fact>
    Public Sub EachSentEmailCountsTowardTheLiteLimit()
        ' ContComms Send: Insert takes the date first and the padded customer ID from the grid's row.
        history.Fill(emails.EmailHistory)
        Assert.Empty(emails.EmailHistory)
        Dim paddedCustID As Object = "000042", email As Object = "jo@example.com"
        ' The padded ID "000042" is passed as an Object, and the row reads back with CustID 42.
        history.Insert(Now(), paddedCustID, email, "help@example.com", "News", "Hello", "")
        history.Insert(Now(), paddedCustID, email, "help@example.com", "News", "Hello", "")
        history.Fill(emails.EmailHistory)
        ' Two sends make two history rows, even though both have the same content.
        Assert.Equal(2, emails.EmailHistory.Rows.Count)
        Assert.Equal(42, emails.EmailHistory(0).CustID)
    End Sub
End Class

<Collection("SQL Server")>
Public Class ReportListTests
    Public Sub New(server As SqlServerFixture)
        server.NewDatabase()
    End Sub

    <Fact>
    Public Sub ReportListKeepsTheCataloguesOrder()
        ' contReportBuilder picks the filters by row position: 0-7 calls, 8 customers.
        Dim reports As New LorriLix.DSReports()
        ' With constraints off, Fill does not raise a ConstraintException for rows that break the
        ' DataSet's schema.
        reports.EnforceConstraints = False
        Dim adapter As New LorriLix.DSReportsTableAdapters.ReportsTableAdapter()
        adapter.Fill(reports.Reports)
        ' The nine rows stay in catalogue order: the call summary is first and the customer
        ' summary is last, at index 8.
        Assert.Equal(9, reports.Reports.Count)
        Assert.Equal("rptCallSum.rpt", reports.Reports(0)("ReportRealName"))
        Assert.Equal("rptCustSum.rpt", reports.Reports(8)("ReportRealName"))
    End Sub
End Class
