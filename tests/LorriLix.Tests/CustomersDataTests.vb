Imports System.Data
Imports System.Data.SqlClient
Imports LorriLix.DSCustomerTableAdapters
Imports LorriLix.DSCustomersTableAdapters

' The customer jobs' data through the program's DataSets and TableAdapters, on databases made by the schema script.
<Collection("SQL Server")>
Public Class CustomersDataTests
    ''' <summary>
    ''' Each test builds its own instance of this class, so this adapter is used only within one
    ''' test: every read, update and delete below goes through it.
    ''' </summary>
    Private ReadOnly customer As New GetCustomerTableAdapter()

    Public Sub New(server As SqlServerFixture)
        ' A new database from the schema script for each test, so IDs start again and the counts
        ' and padded IDs below hold; the returned connection string is not used here.
        server.NewDatabase()
    End Sub

    ' As ContCustomers.cmdNewCustomer_Click: NewCustomer run on the GetCustomer adapter's connection.
    Private Function NewCustomer() As Integer
        ' ExecuteScalar gives the new CustID that the procedure returns; the command shares the
        ' adapter's connection, so it is opened here and closed in Finally even if the call
        ' throws.
        Dim cmd As New SqlCommand("NewCustomer", customer.Connection) With {.CommandType = CommandType.StoredProcedure}
        customer.Connection.Open()
        Try
            Return CInt(cmd.ExecuteScalar())
        Finally
            ' Closing matters because Fill and Update open and close a connection only when it is
            ' closed; a connection left open would stay open across the later adapter calls.
            customer.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Each call fills a new DSCustomer, so a re-read shows what the database holds and not rows
    ''' cached from an earlier Fill.
    ''' </summary>
    Private Function GetCustomer(id As Integer) As LorriLix.DSCustomer.GetCustomerDataTable
        Dim ds As New LorriLix.DSCustomer()
        customer.Fill(ds.GetCustomer, id)
        Return ds.GetCustomer
    End Function

    ' As frmMain.loadData fills the list that ContCustomers shows.
    Private Function CustomerList() As LorriLix.DSCustomers.CustomersDataTable
        Dim ds As New LorriLix.DSCustomers()
        ' Fills the unfiltered customer list; the tests below check which customers it includes
        ' and which it leaves out.
        Call New CustomersTableAdapter().Fill(ds.Customers)
        Return ds.Customers
    End Function

    <Fact>
    Public Sub NewCustomerIsReadBackAndSaved()
        Dim id = NewCustomer()
        Dim saved = GetCustomer(id)
        ' For a new customer with id 1, PaddedCustID is "000001": the ID in six digits with
        ' leading zeros. GroupID 1 is the group a new customer starts in.
        Assert.Equal(id, saved(0).CustID1)
        Assert.Equal(id.ToString("000000"), saved(0).PaddedCustID)
        Assert.Equal(1, saved(0).GroupID)

        ' ContCustomer.SaveChanges: the edited row goes through dbo.UpdateCustomer.
        saved(0).CustomerName = "Acme"
        saved(0).Custom3 = "Gold"
        ' Only the modified row is sent; re-reading through a new DataSet shows that both edited
        ' columns reached the database.
        customer.Update(saved)
        Dim again = GetCustomer(id)(0)
        Assert.Equal({"Acme", "Gold"}, {again.CustomerName, again.Custom3})
    End Sub

    <Fact>
    Public Sub NewCustomerClosedUnsavedIsRemoved()
        ' ContCustomer.Delete: the row is deleted and the adapter sends dbo.DeleteCustomer.
        Dim saved = GetCustomer(NewCustomer())
        ' The second customer is created after the first row was read, so it is the one that must
        ' remain once the first is deleted.
        Dim kept = NewCustomer()
        ' Delete marks the row Deleted rather than removing it from the table, so Update still has
        ' the row and sends the delete for its ID.
        saved.Rows(0).Delete()
        customer.Update(saved)
        Assert.Equal({kept}, CustomerList().Rows.Cast(Of DataRow).Select(Function(r) CInt(r("CustID"))).ToArray())
    End Sub

    <Fact>
    Public Sub DeleteMarkedCustomersLeaveTheListAndComeBack()
        Dim kept = NewCustomer()
        Dim deleted = NewCustomer()
        ' Marking with 1 removes the customer from the list, while the record itself stays and
        ' GetCustomer still reads it.
        customer.Update_CustDelete(deleted, 1)
        Dim list = CustomerList()
        Assert.Equal(1, list.Rows.Count)
        ' CustID, which ContComms and frmAddLink read, is the customer's own ID.
        Assert.Equal(CDec(kept), list.Rows(0)("CustID"))
        ' The customer tab still opens it by ID, deleted, and un-deletes it.
        Assert.Equal(1, GetCustomer(deleted)(0).DeleteMarked)
        ' Setting the mark back to 0 returns the customer to the list, so the count goes from 1 to
        ' 2.
        customer.Update_CustDelete(deleted, 0)
        Assert.Equal(2, CustomerList().Rows.Count)
    End Sub

    <Fact>
    Public Sub ContactsOfACustomerAreListedAddedAndDeleted()
        Dim id = NewCustomer()
        Dim other = NewCustomer()
        ' DSCustomer and DSCustomers each have their own adapter of this name; this one provides
        ' AddNewContact, FillByCustomerID and Delete.
        Dim contacts As New LorriLix.DSCustomerTableAdapters.Get_Contacts_by_CustomerIDTableAdapter()
        Dim ds As New LorriLix.DSCustomer()
        ' ContCustomer's Add Contact, then the import's contact of another customer.
        Dim contactID = CInt(contacts.AddNewContact("", id, "", "", ""))
        Call New LorriLix.DSCustomersTableAdapters.Get_Contacts_by_CustomerIDTableAdapter().Insert("Bob", other, "1", "2", "bob@x.test")
        ' The filter is by customer, so Bob's contact, which belongs to the other customer, must
        ' not appear.
        contacts.FillByCustomerID(ds.Get_Contacts_by_CustomerID, id)
        Assert.Single(ds.Get_Contacts_by_CustomerID)
        Assert.Equal(contactID, ds.Get_Contacts_by_CustomerID(0).ContactID)

        Dim list As New LorriLix.DSCustomers()
        ' The DSCustomers adapter reads the other customer's contacts; its one row carries the
        ' e-mail given to Insert.
        Call New LorriLix.DSCustomersTableAdapters.Get_Contacts_by_CustomerIDTableAdapter().Fill(list.Get_Contacts_by_CustomerID, other)
        Assert.Equal("bob@x.test", list.Get_Contacts_by_CustomerID.Rows.Cast(Of DataRow).Single()("Email"))

        ' The contact is deleted by ID; the re-fill then finds no contacts for the customer.
        contacts.Delete(contactID)
        contacts.FillByCustomerID(ds.Get_Contacts_by_CustomerID, id)
        Assert.Empty(ds.Get_Contacts_by_CustomerID)
    End Sub

    <Fact>
    Public Sub ProductAddedToACustomerListsUnderItsGroup()
        Dim id = NewCustomer()
        Using cnn As New SqlConnection(LorriLix.My.Settings.Database1ConnectionString)
            cnn.Open()
            ' On a new database these get IDs 1 (Printers) and 2 (Scanners), and S100 is placed in
            ' group 2 and gets product detail ID 1.
            Call New SqlCommand("INSERT INTO ProdGroups (ProdGroupName) VALUES ('Printers') INSERT INTO ProdGroups (ProdGroupName) VALUES ('Scanners') " &
                                "INSERT INTO ProdDetails (ProdGroupID, ProdDetailName) VALUES (2, 'S100')", cnn).ExecuteNonQuery()
        End Using
        ' frmProducts adds the product; ContCustomer lists it by group and in all.
        Call New Get_CustProductsTableAdapter().Insert(1, id, "")
        Dim ds As New LorriLix.DSCustomer()
        Dim byGroup As New Get_Products_by_CustId_ProdGroupTableAdapter()
        byGroup.Fill(ds.Get_Products_by_CustId_ProdGroup, id, 1)
        Assert.Empty(ds.Get_Products_by_CustId_ProdGroup)
        byGroup.Fill(ds.Get_Products_by_CustId_ProdGroup, id, 2)
        Assert.Single(ds.Get_Products_by_CustId_ProdGroup)
        Dim product = ds.Get_Products_by_CustId_ProdGroup(0)
        Assert.Equal({"S100", "Scanners"}, {product.ProdDetailName, product.ProdGroupName})
        ' Without a group filter the same product appears once in the customer's list of all
        ' products.
        Call New Get_Products_by_CustIDTableAdapter().Fill(ds.Get_Products_by_CustID, id)
        Assert.Equal(1, ds.Get_Products_by_CustID.Count)

        ' The delete uses CustProdID, the row that links the product to the customer; the re-fill
        ' then finds nothing in group 2.
        byGroup.Delete(product.CustProdID)
        byGroup.Fill(ds.Get_Products_by_CustId_ProdGroup, id, 2)
        Assert.Empty(ds.Get_Products_by_CustId_ProdGroup)
    End Sub

    <Fact>
    Public Sub CallHistoryListsTheCustomersCallsOnly()
        Dim id = NewCustomer()
        Using cnn As New SqlConnection(LorriLix.My.Settings.Database1ConnectionString)
            cnn.Open()
            ' The second call belongs to ID id + 1, so the history must filter on CustomerID to
            ' return only the first call.
            Call New SqlCommand("INSERT INTO Calls (CustomerID, ContactID, SeverityID, StatusID, CallGroupID, CallHeading) VALUES (" & id & ", 0, 1, 0, 1, 'Printer') " &
                                "INSERT INTO Calls (CustomerID, ContactID, SeverityID, StatusID, CallGroupID, CallHeading) VALUES (" & id + 1 & ", 0, 1, 1, 1, 'Other')", cnn).ExecuteNonQuery()
        End Using
        Dim ds As New LorriLix.DSCustomer()
        Call New Get_calls_by_CustIDTableAdapter().Fill(ds.Get_calls_by_CustID, id)
        Assert.Single(ds.Get_calls_by_CustID)
        ' The assertion expects status 0 to read as "Closed"; "000001" is the first call's ID
        ' padded to six digits.
        Assert.Equal({"Printer", "Closed", "000001"}, {ds.Get_calls_by_CustID(0).CallHeading, ds.Get_calls_by_CustID(0).StatusName, ds.Get_calls_by_CustID(0).PaddedCallID})
    End Sub

    <Fact>
    Public Sub AttachmentsAndLinksOfACustomer()
        Dim id = NewCustomer()
        Dim ds As New LorriLix.DSCustomer()
        Dim attachments As New AttachmentsTableAdapter()
        ' ContCustomer's Add: (name, customer, call, article, date), as ContCall and ContKbase pass them.
        attachments.Insert("/tmp/contract.pdf", id, 0, 0, Date.Now.Date)
        ' This attachment belongs to call 5 with customer 0, so the customer's Fill must leave it
        ' out.
        attachments.Insert("/tmp/other.pdf", 0, 5, 0, Date.Now.Date)
        attachments.Fill(ds.Attachments, id)
        Assert.Single(ds.Attachments)
        Assert.Equal("/tmp/contract.pdf", ds.Attachments(0).AttachName)
        attachments.Delete(ds.Attachments(0).AttachID)
        attachments.Fill(ds.Attachments, id)
        Assert.Empty(ds.Attachments)

        Using cnn As New SqlConnection(LorriLix.My.Settings.Database1ConnectionString)
            cnn.Open()
            ' A KB link row for this customer; Links are read and deleted through the adapter
            ' below.
            Call New SqlCommand("INSERT INTO Links (CustID, CallID, KBID, Type, ID, Description) VALUES (" & id & ", 0, 0, 'KB', 3, 'Manual')", cnn).ExecuteNonQuery()
        End Using
        Dim links As New LinksTableAdapter()
        links.Fill(ds.Links, id)
        Assert.Single(ds.Links)
        Assert.Equal("KB", ds.Links(0).Type)
        links.Delete(ds.Links(0).LinkID)
        links.Fill(ds.Links, id)
        Assert.Empty(ds.Links)
    End Sub

    <Fact>
    Public Sub CustomerGroupsAndStatusesAreAddedRenamedAndDeleted()
        ' As Admin Options: Insert, rename through Update, Delete by ID and name.
        Dim ds As New LorriLix.DSCustomers()
        Dim groups As New LorriLix.DSCustomersTableAdapters.CustGroupsTableAdapter()
        groups.Insert("Retail", "")
        groups.Fill(ds.CustGroups)
        ' Row 0 is the script's "General" group, so row 1 is the group just inserted, and it is
        ' renamed to "Trade".
        ds.CustGroups.Rows(1)("GroupName") = "Trade"
        groups.Update(ds.CustGroups)
        ' Delete matches both the ID and the name, so the stale name "Retail" deletes nothing and
        ' returns 0.
        Assert.Equal(0, groups.Delete(2, "Retail"))
        Dim custGroups As New LorriLix.DSCustomer()
        ' The DSCustomer adapter also reads the renamed group, so the rename reaches both
        ' DataSets' adapters.
        Call New LorriLix.DSCustomerTableAdapters.CustGroupsTableAdapter().Fill(custGroups.CustGroups)
        Assert.Equal({"General", "Trade"}, {custGroups.CustGroups(0).GroupName, custGroups.CustGroups(1).GroupName})
        ' With the current name the delete affects 1 row.
        Assert.Equal(1, groups.Delete(2, "Trade"))

        Dim statuses As New StatusTableAdapter()
        statuses.Insert("On hold")
        statuses.Fill(ds.Status)
        ' The new status is row 2 after the script's statuses 0 and 1, so it has ID 2 and the
        ' delete by (2, "On hold") removes 1 row.
        Assert.Equal("On hold", ds.Status.Rows(2)("StatusName"))
        Assert.Equal(1, statuses.Delete(2, "On hold"))
    End Sub

    <Fact>
    Public Sub SlaHoursOfASeverity()
        ' frmMain.New_call: severity 1 of the customer's SLA.
        Dim ds As New LorriLix.DSCustomers()
        ' Both parameters are 1; the 40 hours expected come from the schema script's data.
        Call New Get_HoursTableAdapter().Fill(ds.Get_Hours, 1, 1)
        Assert.Equal(40, ds.Get_Hours.Rows(0)("Hours"))
    End Sub

    <Fact>
    Public Sub DropDownValuesAreAddedAndDeleted()
        ' Admin Options' Add and Remove of a custom field's drop-down values.
        Dim adapter As New LorriLix.DSCustomFieldsTableAdapters.DropDownValuesTableAdapter()
        Dim ds As New LorriLix.DSCustomFields()
        ' Adds value "Red" to drop-down 7 (a Decimal ID); the single row read back shows the
        ' script adds no values.
        adapter.NewDropDownValue(7D, "Red", "Red")
        adapter.Fill(ds.DropDownValues)
        Assert.Single(ds.DropDownValues)
        Assert.Equal(7D, ds.DropDownValues(0).DropDown_ID)
        ds.DropDownValues(0).Delete()
        ' The row marked Deleted is sent by Update, so the next Fill finds no values.
        adapter.Update(ds.DropDownValues)
        adapter.Fill(ds.DropDownValues)
        Assert.Empty(ds.DropDownValues)
    End Sub
End Class
