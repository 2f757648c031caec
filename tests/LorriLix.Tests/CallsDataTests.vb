Imports System.Data
Imports System.Data.SqlClient
Imports LorriLix.DSCallTableAdapters
Imports LorriLix.DSCallsTableAdapters

' The call jobs' data through the program's DataSets and TableAdapters, on databases made by the schema script:
' a customer (SLA 1) with a contact, the administrator in group 1 and analyst Jo in group 2.
<Collection("SQL Server")>
Public Class CallsDataTests
    ''' <summary>
    ''' The Connection of this adapter is also used to run the stored procedures, so they reach the
    ''' same database as the fills.
    ''' </summary>
    Private ReadOnly calls As New getcallsTableAdapter()

    Public Sub New(server As SqlServerFixture)
        server.NewDatabase()
        Using cnn As New SqlConnection(LorriLix.My.Settings.Database1ConnectionString)
            cnn.Open()
            ' The seed goes through the program's own connection setting; Support becomes group 2,
            ' and Jo, who is Connected, is put in it as user 2 after the administrator.
            Dim cmd As New SqlCommand("INSERT INTO Customers (PaddedCustID, CustomerName, SLA_ID, GroupID) VALUES ('000001', 'Acme', 1, 1) " &
                "INSERT INTO Contacts (ContactName, CustId, Email) VALUES ('Ann', 1, 'ann@acme.test') " &
                "INSERT INTO Groups (Group_Name) VALUES ('Support') " &
                "INSERT INTO Users (User_Name, Group_ID, Email, Connected) VALUES ('Jo', 2, 'jo@desk.test', 1)", cnn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' dbo.NewCall with the eleven parameters of frmMain.New_call, on the calls adapter's connection; returns the CallID.
    Private Function NewCall(analyst As Integer, group As Integer, Optional slaHours As Integer = 0) As Integer
        Dim ins As New SqlCommand("NewCall", calls.Connection) With {.CommandType = CommandType.StoredProcedure}
        For Each p In {"CustomerID=1", "ContactID=1", "SeverityID=1", "SLAHours=" & slaHours, "CallLoggedAnalystID=" & analyst,
                       "CallLoggedGroupID=" & group, "StatusID=1", "CallGroupID=" & group, "IssueGroupID=1", "IssueID=1"}
            ' Each "name=value" item is split at "=" into the parameter name and its Integer
            ' value, so slaHours is written into the string and parsed back.
            ins.Parameters.Add("@" & p.Split("="c)(0), SqlDbType.Int).Value = CInt(p.Split("="c)(1))
        Next
        ins.Parameters.Add("@CallLoggedDate", SqlDbType.DateTime).Value = Now()
        ' The connection is opened only for the call, and Finally closes it even when the
        ' procedure fails; ExecuteScalar's result is the new CallID.
        calls.Connection.Open()
        Try
            Return CInt(ins.ExecuteScalar())
        Finally
            calls.Connection.Close()
        End Try
    End Function

    ' As frmMain.loadData.
    Private Function LoadCalls() As LorriLix.DSCalls
        Dim ds As New LorriLix.DSCalls()
        ' Constraints are not enforced, so the tables can be filled one by one without their
        ' relations or keys being checked between fills.
        ds.EnforceConstraints = False
        calls.Fill(ds.getcalls)
        Call New GroupsTableAdapter().FillByGroups(ds.Groups)
        Call New LorriLix.DSCallsTableAdapters.UsersTableAdapter().FillByUsers(ds.Users)
        Call New AnalystCallsTableAdapter().Fill(ds.AnalystCalls)
        Call New GroupCallsTableAdapter().Fill(ds.GroupCalls)
        Return ds
    End Function

    ' The count ContCalls shows beside a group or analyst: Find in the sorted count view, 0 when absent.
    Private Shared Function CountOf(counts As DataTable, key As String, id As Object) As Integer
        ' DataView.Find needs Sort set to the key column; it returns -1 when no row has the key,
        ' which counts as 0.
        Dim view As New DataView(counts) With {.Sort = key}
        Dim i = view.Find(id)
        Return If(i = -1, 0, CInt(view(i)("CallCount")))
    End Function

    Private Shared Function Column(table As DataTable, name As String) As String()
        ' The column's values as strings, in row order.
        Return table.Rows.Cast(Of DataRow).Select(Function(r) r(name).ToString).ToArray()
    End Function

    <Fact>
    Public Sub OpenCallsAreListedWithGroupAndAnalystAndCounted()
        ' Two calls logged by the administrator in group 1, and one by Jo in group 2.
        NewCall(1, 1) : NewCall(1, 1) : NewCall(2, 2)
        Dim ds = LoadCalls()
        Assert.Equal(3, ds.getcalls.Rows.Count)
        ' The third row is the last call made, hence PaddedCallID "000003".
        Dim third = ds.getcalls.Rows(2)
        Assert.Equal({"000003", "Acme", "Ann", "Jo", "Support", "Open", "Low"},
                     {third("PaddedCallID"), third("CustomerName"), third("ContactName"), third("CallAnalystName"),
                      third("CallGroupName"), third("StatusName"), third("SeverityName")})

        ' Each group's and analyst's count matches what ContCalls.FilterCallList's row filter shows.
        Dim shown As New DataView(ds.getcalls)
        For Each g As DataRow In ds.Groups.Rows
            shown.RowFilter = "CallGroupID=" & g("Group_ID").ToString
            ' For each group the filtered row count must equal the GroupCalls count, including a
            ' group with no open calls, where CountOf gives 0.
            Assert.Equal(shown.Count, CountOf(ds.GroupCalls, "GroupID", g("Group_ID")))
        Next
        For Each u As DataRow In ds.Users.Rows
            shown.RowFilter = "CallAnalystID=" & u("User_ID").ToString
            Assert.Equal(shown.Count, CountOf(ds.AnalystCalls, "AnalystID", u("USER_ID")))
        Next
        ' Group 1 holds the two administrator calls and group 2 holds Jo's one.
        Assert.Equal({2, 1}, {CountOf(ds.GroupCalls, "GroupID", 1D), CountOf(ds.GroupCalls, "GroupID", 2D)})

        ' The reassign menu reads each analyst's e-mail and logged-on light from Users.
        Dim jo = ds.Users.Select("User_Name = 'Jo'")(0)
        Assert.Equal({"jo@desk.test", "True"}, {jo("Email").ToString, jo("Connected").ToString})
    End Sub

    <Fact>
    Public Sub NewCallTakesItsSlaHoursFromGetHours()
        ' Get_Hours(severity, SLA) gives the hours; an SLA without hours gives no row, and the call gets 0.
        Dim ds As New LorriLix.DSCall()
        Dim hours As New Get_HoursTableAdapter()
        hours.Fill(ds.Get_Hours, 3, 1)
        ' Severity 3 with SLA 1 has 4 hours; SLA 99 has no configuration, so the refill leaves no
        ' row.
        Assert.Equal(4, ds.Get_Hours(0).Hours)
        hours.Fill(ds.Get_Hours, 1, 99)
        Assert.Equal(0, ds.Get_Hours.Count)
        hours.Fill(ds.Get_Hours, 1, 1)

        ' Severity 1 with SLA 1 gives 40 hours, which NewCall stores and GetCall reads back as
        ' SLAHours.
        Dim id = NewCall(1, 1, ds.Get_Hours(0).Hours)
        Call New GetCallTableAdapter().Fill(ds.GetCall, id)
        Assert.Equal(40, ds.GetCall(0).SLAHours)
        Assert.Equal(1, ds.GetCall(0).SeverityID)
    End Sub

    <Fact>
    Public Sub ClosedCallLeavesTheOpenListButStaysInHistoryAndStats()
        Dim open = NewCall(1, 1)
        Dim closed = NewCall(2, 2)
        ' As ContCall's Close Call then Save: StatusID 0 and the closure stamps, through dbo.UpdateCall.
        Dim ds As New LorriLix.DSCall()
        ds.EnforceConstraints = False
        Dim adapter As New GetCallTableAdapter()
        adapter.Fill(ds.GetCall, closed)
        Dim row = ds.GetCall(0)
        ' StatusID 0 reads as "Closed" in the status list, and the closure date, analyst and group
        ' are stamped before the one Update.
        row.StatusID = 0 : row.CallClosureDate = Now : row.CallClosureAnalystID = 2 : row.CallClosureGroupID = 2
        adapter.Update(ds.GetCall)

        Dim list = LoadCalls()
        ' Single proves that only the open call is left in the open list.
        Assert.Equal(open, CInt(list.getcalls.Rows.Cast(Of DataRow).Single()("CallID")))
        ' The closed call no longer counts for group 2 or analyst 2.
        Assert.Equal(0, CountOf(list.GroupCalls, "GroupID", 2D))
        Assert.Equal(0, CountOf(list.AnalystCalls, "AnalystID", 2D))

        Call New Get_calls_by_CustIDTableAdapter().Fill(ds.Get_calls_by_CustID, 1)
        ' The customer's history still shows both calls, the open one first.
        Assert.Equal({"Open", "Closed"}, Column(ds.Get_calls_by_CustID, "StatusName"))
        Dim all As New LorriLix.DSAllCalls()
        Call New LorriLix.DSAllCallsTableAdapters.get_calls_allTableAdapter().Fill(all.get_calls_all)
        Assert.Equal(2, all.get_calls_all.Count)
        ' Row 1 is the closed call, with its analyst, group and issue names joined in and its
        ' closure date set.
        Assert.Equal({"Jo", "Support", "General"}, {all.get_calls_all(1).User_Name, all.get_calls_all(1).Group_Name, all.get_calls_all(1).IssueDetailName})
        Assert.False(all.get_calls_all(1).IsCallClosureDateNull())
    End Sub

    <Fact>
    Public Sub ReassignedCallMovesToItsNewGroupAndAnalyst()
        ' As ContCalls.reassign_Click: ReassignCall on the calls adapter's connection, then the list reloads.
        Dim id = NewCall(1, 1)
        Dim cmd As New SqlCommand("ReassignCall", calls.Connection) With {.CommandType = CommandType.StoredProcedure}
        cmd.Parameters.Add("@CallGroupID", SqlDbType.Int).Value = 2
        cmd.Parameters.Add("@CallAnalystID", SqlDbType.Int).Value = 2
        cmd.Parameters.Add("@CallID", SqlDbType.Int).Value = id
        calls.Connection.Open()
        ' The procedure's result is not used; the connection is closed straight after, and the
        ' list is reloaded below.
        cmd.ExecuteScalar()
        calls.Connection.Close()
        Dim ds = LoadCalls()
        Assert.Equal({"Support", "Jo"}, {ds.getcalls.Rows(0)("CallGroupName"), ds.getcalls.Rows(0)("CallAnalystName")})
        ' Group 1 and analyst 1 drop to 0, and group 2 and analyst 2 rise to 1.
        Assert.Equal({0, 1, 0, 1}, {CountOf(ds.GroupCalls, "GroupID", 1D), CountOf(ds.GroupCalls, "GroupID", 2D),
                                    CountOf(ds.AnalystCalls, "AnalystID", 1D), CountOf(ds.AnalystCalls, "AnalystID", 2D)})
    End Sub

    <Fact>
    Public Sub NoteAddedIsLastAndItsAmendmentIsSaved()
        ' As ContCall's Add Note (a blank note at once, then MoveLast) and Update Note (Update of the table).
        Dim id = NewCall(1, 1)
        Dim ds As New LorriLix.DSCall()
        Dim notes As New GetCallNotesTableAdapter()
        notes.Insert(id, "", "first", Now, 1, "Administrator", 1, "Administrator", "", "", 1, Now, Now, Now)
        ' The second note starts blank, as Add Note creates it, and fills in after the first, so
        ' it is index 1.
        notes.Insert(id, "", "", Now, 2, "Jo", 2, "Jo", "", "", 1, Now, Now, Now)
        notes.Fill(ds.GetCallNotes, id)
        Dim last = ds.GetCallNotes(1)
        Assert.Equal("Jo", last.LoggingAnalystName)
        last.NoteDescription = "Rebooted" : last.AmendAnalystID = 1 : last.AmendDate = Now
        ' Only the amended note is changed, so Update writes just that row.
        notes.Update(ds.GetCallNotes)
        notes.Fill(ds.GetCallNotes, id)
        Assert.Equal({"first", "Rebooted", "1"}, {ds.GetCallNotes(0).NoteDescription, ds.GetCallNotes(1).NoteDescription, ds.GetCallNotes(1).AmendAnalystID.ToString})
    End Sub

    <Fact>
    Public Sub LinkAndAttachmentInsertReadBackAndDelete()
        Dim id = NewCall(1, 1)
        Dim ds As New LorriLix.DSCall()
        Dim links As New LinksTableAdapter()
        ' As frmAddLink from a call (FromWhere 1) linking another call.
        links.Insert_link(0, id, 0, "CALL", 7, "Customer: Acme, Call heading: x")
        links.Fill(ds.Links, id)
        Assert.Equal({"CALL", "7", "Customer: Acme, Call heading: x"}, {ds.Links(0).Type, ds.Links(0).ID.ToString, ds.Links(0).Description})
        links.Delete(ds.Links(0).LinkID)
        links.Fill(ds.Links, id)
        Assert.Empty(ds.Links)

        ' As ContCall's Attachments tab: Insert(path, CustID 0, CallID, KBID 0, today), then Delete by ATTACHID.
        Dim files As New AttachmentsTableAdapter()
        ' Today's date with no time part, so it compares equal through ToString on reading back.
        files.Insert("/tmp/report.txt", 0, id, 0, Date.Now.Date)
        files.Fill(ds.Attachments, id)
        Assert.Equal({"/tmp/report.txt", Date.Now.Date.ToString}, {ds.Attachments(0).AttachName, ds.Attachments(0)._Date.ToString})
        files.Delete(ds.Attachments(0).AttachID)
        files.Fill(ds.Attachments, id)
        Assert.Empty(ds.Attachments)
    End Sub

    <Fact>
    Public Sub CallTabListsLoad()
        ' ContCall.LoadData's lists for a call of customer 1.
        Dim ds As New LorriLix.DSCall()
        ds.EnforceConstraints = False
        ' Each list is filled on its own, with constraints off, as the call tab loads them.
        Call New CustomerTableAdapter().FillByCustomerID(ds.Customers, 1)
        Call New ContactsTableAdapter().FillByCustomerID(ds.Contacts, 1)
        Call New Get_IssueGroupsTableAdapter().Fill(ds.Get_IssueGroups)
        Call New Get_IssuesTableAdapter().Fill(ds.Get_Issues)
        Call New CallgroupsTableAdapter().Fill(ds.Callgroups)
        Call New CallUsersTableAdapter().Fill(ds.CallUsers)
        Call New StatusTableAdapter().Fill(ds.Status)
        Call New Get_Severities_AllTableAdapter().Fill(ds.Get_Severities_All)
        Assert.Equal({"Acme", "1"}, {ds.Customers(0).CustomerName, ds.Customers(0).SLA_ID.ToString})
        Assert.Equal("ann@acme.test", ds.Contacts(0).Email)
        Assert.Equal({"General", "General"}, {ds.Get_IssueGroups(0).IssueGroupName, ds.Get_Issues(0).issueName})
        ' Callgroups lists the schema's Administrators and then Support.
        Assert.Equal({"Administrators", "Support"}, Column(ds.Callgroups, "Group_Name"))
        ' The reassign menu and the e-mail to an analyst read Group_Name, Email and Connected from CallUsers.
        Assert.Equal({"Support", "jo@desk.test", "True"}, {ds.CallUsers(1).Group_Name, ds.CallUsers(1)("Email").ToString, ds.CallUsers(1)("Connected").ToString})
        Assert.Equal({"Closed", "Open"}, Column(ds.Status, "StatusName"))
        ' The severities' ColourID values come back in fill order.
        Assert.Equal({"3", "5", "1"}, Column(ds.Get_Severities_All, "ColourID"))
    End Sub
End Class
