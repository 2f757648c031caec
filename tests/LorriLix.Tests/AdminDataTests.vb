Imports System.Data
Imports System.Data.SqlClient

' The adapters of Admin Options, the login's presence and the e-mail settings, on databases made by the schema script.
<Collection("SQL Server")>
Public Class AdminDataTests
    ''' <summary>
    ''' Connection string of the database that the fixture makes for this test instance; Execute
    ''' uses it for raw SQL, while the adapters use their own connection.
    ''' </summary>
    Private ReadOnly connection As String

    Public Sub New(server As SqlServerFixture)
        ' xUnit builds a new instance of the class for each test, so each test runs NewDatabase
        ' once and starts on its own freshly scripted database.
        connection = server.NewDatabase()
    End Sub

    ''' <summary>
    ''' Runs one statement on its own short-lived connection and ignores any result; it sets up rows
    ''' that no adapter query can write, such as an old LastSeen.
    ''' </summary>
    Private Sub Execute(sql As String)
        Using cnn As New SqlConnection(connection), cmd As New SqlCommand(sql, cnn)
            cnn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Values(table As DataTable, column As String) As String
        ' Joins one column of every row, in row order, with commas, so a whole column can be
        ' compared as one string; DBNull becomes an empty item and an empty table gives "".
        Return String.Join(",", table.Rows.Cast(Of DataRow)().Select(Function(r) r(column).ToString()))
    End Function

    <Fact>
    Public Sub LastSeenAndLogoutDecideWhoIsConnected()
        ' frmMain's timer and FormClosing pass CurrentUser.AnalystID, an Object holding an Integer.
        Dim users As New LorriLix.DSUsersTableAdapters.UsersTableAdapter()
        ' Marks user 1 connected but last seen five minutes ago; the zero count that follows shows
        ' GetNumberOfConnectedUsers needs a recent LastSeen as well as Connected = 1.
        Execute("UPDATE Users SET Connected = 1, LastSeen = DATEADD(minute, -5, GETDATE()) WHERE User_ID = 1")
        Assert.Equal("0", users.GetNumberOfConnectedUsers.ToString)
        ' UpdateLastSeen refreshes LastSeen, which is enough to bring user 1 back into the count;
        ' UserLogout then takes it out again.
        users.UpdateLastSeen(CObj(1))
        Assert.Equal("1", users.GetNumberOfConnectedUsers.ToString)
        users.UserLogout(CObj(1))
        Assert.Equal("0", users.GetNumberOfConnectedUsers.ToString)
    End Sub

    <Fact>
    Public Sub NewUserInAGroupIsEditedAndRemoved()
        ' Admin Options adds the group and the blank user; frmUserDetails saves or, on Cancel, deletes it.
        Dim groups As New LorriLix.DSUsersTableAdapters.GroupsTableAdapter()
        Dim users As New LorriLix.DSUsersTableAdapters.UsersTableAdapter()
        Dim ds As New LorriLix.DSUsers()
        groups.Insert("Support")
        groups.Fill(ds.Groups)
        ' The inserted group is read as row index 1, after the group the schema script already
        ' provides.
        Dim groupId = ds.Groups(1).Group_Id
        ' AddNewUser returns the new User_ID as a scalar; the row starts with only its group set
        ' and Connected false.
        Dim userId As Integer = users.AddNewUser(CObj(groupId))
        users.Fill(ds.Users)
        Dim user = ds.Users.FindByUser_ID(userId)
        Assert.Equal(groupId, user.Group_ID)
        Assert.False(user.Connected)
        user.User_Name = "jo" : user.Password = "secret"
        ' Update writes back only the rows changed since the last Fill, here the name and password
        ' of the new user.
        users.Update(ds.Users)
        users.Fill(ds.Users)
        Assert.Equal("jo", ds.Users.FindByUser_ID(userId).User_Name)

        ' Delete only marks the row, and the DELETE reaches the database on the Update that
        ' follows; the refill then finds no row with that ID.
        ds.Users.FindByUser_ID(userId).Delete()
        users.Update(ds.Users)
        users.Fill(ds.Users)
        Assert.Null(ds.Users.FindByUser_ID(userId))
    End Sub

    <Fact>
    Public Sub NewSeverityGetsARowPerSlaAndLosesThemOnDelete()
        ' As Add_cmd_Click: the severity, then one SLACONFIG row for each SLA of the DISTINCT list; Delete_cmd_Click removes both.
        Dim severities As New LorriLix.DSSeverityTableAdapters.Get_SeveritesTableAdapter()
        Dim ids As New LorriLix.DSSLAConfigTableAdapters.GetSLATimes_IDsTableAdapter()
        Dim times As New LorriLix.DSSLAConfigTableAdapters.GetSLATimesTableAdapter()
        Dim slas As New LorriLix.DSSLAConfigTableAdapters.GetSLAsTableAdapter()
        Dim ds As New LorriLix.DSSLAConfig()
        Dim saved = Now
        For s = 1 To 3
            ' Three SLACONFIG rows for SLA 2, one for each of severities 1 to 3, so SLA 2 appears
            ' several times in that table.
            ids.Insert_SLAs(2, "Gold", "", s, 2, saved, saved)
        Next
        slas.Fill(ds.GetSLAs)
        ' GetSLAs lists each SLA once, so the schema's SLA 1 and the three rows of SLA 2 come back
        ' as two rows.
        Assert.Equal(2, ds.GetSLAs.Count)

        ' InsertSeverity returns the new Severity_ID as an Object scalar, hence the CInt.
        Dim newid = CInt(severities.InsertSeverity("New Severity"))
        For Each sla As LorriLix.DSSLAConfig.GetSLAsRow In ds.GetSLAs
            ' Each SLA gets a row for the new severity with 0 hours, copying its name,
            ' description, date and time from the GetSLAs row.
            ids.Insert_SLAs(sla.SLA_ID, sla.SLA_Name, sla.Description, newid, 0, sla._Date, sla.Time)
        Next
        Dim sev As New LorriLix.DSSeverity()
        severities.Fill(sev.Get_Severites, newid)
        ' The new severity starts with ColourID 1.
        Assert.Equal(1, sev.Get_Severites(0).ColourID)
        times.Fill(ds.GetSLATimes, newid)
        ' The new severity's times list one row per SLA, SLA 1 and then SLA 2, so index 1 below is
        ' SLA 2.
        Assert.Equal("1,2", Values(ds.GetSLATimes, "SLA_ID"))

        ds.GetSLATimes(1).Hours = 8
        sev.Get_Severites(0).Severity_Name = "Urgent"
        ' The two tables are saved by separate adapters, each writing only its own changed rows.
        times.Update(ds.GetSLATimes)
        severities.Update(sev.Get_Severites)
        times.Fill(ds.GetSLATimes, newid)
        severities.Fill(sev.Get_Severites, newid)
        Assert.Equal(8, ds.GetSLATimes(1).Hours)
        Assert.Equal("Urgent", sev.Get_Severites(0).Severity_Name)

        severities.Delete(newid)
        ' Both calls are needed to clear the severity; afterwards both fills by newid come back
        ' empty.
        times.Delete_SLAConfig_by_sevrity(newid)
        severities.Fill(sev.Get_Severites, newid)
        times.Fill(ds.GetSLATimes, newid)
        Assert.Empty(sev.Get_Severites)
        Assert.Empty(ds.GetSLATimes)
    End Sub

    <Fact>
    Public Sub SlaSavedToAllItsRowsAndDeleted()
        ' cmdUpdate_Click saves the SLA's name to every severity's row and the hours per severity; cmdDeleteSLA_Click removes the SLA.
        Dim ids As New LorriLix.DSSLAConfigTableAdapters.GetSLATimes_IDsTableAdapter()
        Dim slas As New LorriLix.DSSLAConfigTableAdapters.GetSLAsTableAdapter()
        Dim severityTimes As New LorriLix.DSSLAConfigTableAdapters.GetSeverityTimesTableAdapter()
        Dim ds As New LorriLix.DSSLAConfig()
        For s = 1 To 3
            ' Three SLACONFIG rows for SLA 2, one per severity, each with 0 hours.
            ids.Insert_SLAs(2, "New SLA", "", s, 0, Now, Now)
        Next
        slas.Fill(ds.GetSLAs)
        Assert.Equal("1,2", Values(ds.GetSLAs, "SLA_ID"))
        severityTimes.Fill(ds.GetSeverityTimes, 2)
        ' GetSeverityTimes for SLA 2 gives one row per severity, in the order Low, Medium, High.
        Assert.Equal("Low,Medium,High", Values(ds.GetSeverityTimes, "Severity_Name"))
        ds.GetSLAs(1).SLA_Name = "Gold"
        ds.GetSeverityTimes(2).Hours = 1
        ' Renaming the one GetSLAs row of SLA 2 writes the name to all three of its SLACONFIG
        ' rows, while the hours set on index 2 reach only High's row, giving "0,0,1".
        slas.Update(ds.GetSLAs)
        severityTimes.Update(ds.GetSeverityTimes)
        ids.Fill(ds.GetSLATimes_IDs, 2)
        Assert.Equal("Gold,Gold,Gold", Values(ds.GetSLATimes_IDs, "SLA_Name"))
        Assert.Equal("0,0,1", Values(ds.GetSLATimes_IDs, "Hours"))

        ' Delete by SLA_ID removes every row of SLA 2 and leaves the schema's SLA 1 alone.
        slas.Delete(CObj(2))
        ids.Fill(ds.GetSLATimes_IDs, 2)
        slas.Fill(ds.GetSLAs)
        Assert.Empty(ds.GetSLATimes_IDs)
        Assert.Equal(1, ds.GetSLAs.Count)
    End Sub

    <Fact>
    Public Sub NewIssueIsFoundByItsIdAndRemovedOnCancel()
        ' CreateNewIssue inserts the blank issue; frmIssueDetails loads it by ID, saves it, or deletes it on Cancel.
        Dim groups As New LorriLix.DSIssuesTableAdapters.Get_IssueGroupsTableAdapter()
        Dim issues As New LorriLix.DSIssuesTableAdapters.Get_IssuesTableAdapter()
        Dim ds As New LorriLix.DSIssues()
        groups.Insert("Printers")
        groups.Fill(ds.Get_IssueGroups)
        ' "Printers" becomes issue group 2, so the blank issue goes into it; InsertIssue returns
        ' the new issue's ID.
        Dim issueId As Integer = issues.InsertIssue(CObj(2), "")
        issues.FillByIssueID(ds.Get_Issues, issueId)
        Assert.Equal(2, ds.Get_Issues(0).issueGroupID)
        ds.Get_Issues(0).issueName = "Paper jam"
        issues.Update(ds.Get_Issues)
        issues.Fill(ds.Get_Issues)
        ' Fill lists every issue: the schema's "General" first, then the saved one.
        Assert.Equal("General,Paper jam", Values(ds.Get_Issues, "issueName"))

        ' The table is refilled with just the new issue, so Rows(0) is that issue and not
        ' "General".
        issues.FillByIssueID(ds.Get_Issues, issueId)
        ds.Get_Issues.Rows(0).Delete()
        issues.Update(ds.Get_Issues)
        issues.Fill(ds.Get_Issues)
        ' Only "General" is left after the Cancel path.
        Assert.Equal(1, ds.Get_Issues.Count)
    End Sub

    <Fact>
    Public Sub ProductNameInUseIsError2627()
        ' frmProdDetails keeps the dialog open on error 2627, which ProdDetailName's UNIQUE key gives.
        Dim groups As New LorriLix.DSProductsTableAdapters.Get_ProdGroupsTableAdapter()
        Dim details As New LorriLix.DSProductsTableAdapters.Get_ProdDetailsTableAdapter()
        Dim ds As New LorriLix.DSProducts()
        groups.Insert("Software")
        groups.Fill(ds.Get_ProdGroups)
        ' The group just inserted is taken as row 0 of the fill.
        Dim groupId = ds.Get_ProdGroups(0).ProdGroupID
        details.InsertProdDetails(groupId, "Office", "")
        ' The first insert's return value is ignored; this one returns the new blank product's ID,
        ' which FillByProdDetail then loads.
        Dim newId As Integer = details.InsertProdDetails(CObj(groupId), "", "")
        details.FillByProdDetail(ds.Get_ProdDetails, newId)
        ds.Get_ProdDetails(0).ProdDetailName = "Office"
        ' Renaming the new product to the name already used makes Update throw a SqlException.
        Dim ex = Assert.Throws(Of SqlException)(Sub() details.Update(ds.Get_ProdDetails))
        Assert.Equal(2627, ex.Number)

        ' A failed Update leaves the row modified in the DataTable, so giving it a free name and
        ' calling Update again saves it, as the dialog relies on.
        ds.Get_ProdDetails(0).ProdDetailName = "Office 2007"
        details.Update(ds.Get_ProdDetails)
        details.Fill(ds.Get_ProdDetails)
        Assert.Equal("Office,Office 2007", Values(ds.Get_ProdDetails, "ProdDetailName"))
    End Sub

    <Fact>
    Public Sub EmailSettingsSavedAreReadBack()
        ' cmdOK_Click saves row 1 with the eight-argument Update; frmMain_Load and Admin Options read it with Fill(table, 1).
        Dim adapter As New LorriLix.DSEmailSettingsTableAdapters.EmailSettingsTableAdapter()
        ' The first argument picks row 1; the port travels and is read back as the string "2525".
        adapter.Update(1, True, "smtp.example.com", "2525", "helpdesk", "pw", True, "help@example.com")
        Dim ds As New LorriLix.DSEmailSettings()
        adapter.Fill(ds.EmailSettings, 1)
        Dim row = ds.EmailSettings(0)
        Assert.True(row.UseEmail)
        Assert.Equal("smtp.example.com", row.SmtpOutgoing)
        Assert.Equal("2525", row.Port)
        Assert.Equal("helpdesk", row.Username)
        Assert.Equal("pw", row.Password)
        Assert.True(row.UseCred)
        Assert.Equal("help@example.com", row.ReplyTo)
        ' The adapter clears the table before filling, so asking for ID 2, which has no row,
        ' leaves the table empty.
        adapter.Fill(ds.EmailSettings, 2)
        Assert.Empty(ds.EmailSettings)
    End Sub

    <Fact>
    Public Sub CustomFormControlsSavedAndDeletedByTheirValues()
        ' frmCustomForm: Insert on add, Update by Name on Save, Delete only while all seven values still match.
        Dim main As New LorriLix.DSCustomTableAdapters.CustomMainTableAdapter()
        Dim detail As New LorriLix.DSCustomTableAdapters.CustomDetailTableAdapter()
        Dim ds As New LorriLix.DSCustom()
        main.Insert(1, "ComboBox", 30, 30, "", 21, 100)
        ' The Update matches the control inserted above and moves it, so the third argument comes
        ' back as Xpos 50.
        main.Update(1, "ComboBox", 50, 60, "Colour", 21, 120)
        ' The detail row's control key is passed here as the string "1", though Delete below takes
        ' the Integer 1.
        detail.Insert("1", "Red", 1)
        main.Fill(ds.CustomMain)
        detail.Fill(ds.CustomDetail)
        Assert.Equal(50, ds.CustomMain(0).Xpos)
        Assert.Equal("Red", ds.CustomDetail(0).Text)

        ' Delete with the control's old values matches no row and reports 0 rows affected; only
        ' the current values delete it.
        Assert.Equal(0, main.Delete(1, "ComboBox", 30, 30, "", 21, 100))
        Assert.Equal(1, main.Delete(1, "ComboBox", 50, 60, "Colour", 21, 120))
        Assert.Equal(1, detail.Delete(1, "Red", 1))
        main.Fill(ds.CustomMain)
        detail.Fill(ds.CustomDetail)
        Assert.Empty(ds.CustomMain)
        Assert.Empty(ds.CustomDetail)

        ' Remove Item on the form deletes the selected item's own row, whatever the input box holds.
        main.Insert(2, "ComboBox", 30, 30, "", 21, 100)
        detail.Insert("2", "Red", 1)
        ' Two items for control 2, Red with order 1 and Green with order 2.
        detail.Insert("2", "Green", 2)
        Using form As New LorriLix.frmCustomForm()
            ' Show builds the form's controls, and the combo for control 2 is taken from
            ' CallCustom_frame.
            form.Show()
            Dim combo = form.CallCustom_frame.Controls.OfType(Of Windows.Forms.ComboBox)().First()
            ' OnClick is protected, so it is called through reflection to stand in for the user
            ' clicking the combo on the form.
            combo.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(combo, {EventArgs.Empty})
            ' Index 1 selects Green, and the remove then leaves only Red's row in CustomDetail.
            form.Combo_lst.SelectedIndex = 1
            form.cmdRemoveItem.PerformClick()
        End Using
        detail.Fill(ds.CustomDetail)
        Assert.Equal("Red", Values(ds.CustomDetail, "Text"))
    End Sub
End Class
