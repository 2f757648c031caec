Imports LorriLix

' The customer jobs as their user runs them (ProgramDriver): the list, a customer's tab, the import.
<Collection("SQL Server")>
Public Class CustomersJobTests
    ''' <summary>
    ''' Passed to ProgramDriver.Run, which runs the program's main form for each test.
    ''' </summary>
    Private ReadOnly fixture As SqlServerFixture

    Public Sub New(fixture As SqlServerFixture)
        Me.fixture = fixture
    End Sub

    ' Customer Acme in a second group "VIP" and Bolt in group 1; returns Acme's ID.
    Private Function TwoCustomers() As Integer
        ' The same connection string the program reads, so rows written here are the ones its
        ' screens show.
        Dim cs = LorriLix.My.Settings.Database1ConnectionString
        ProgramDriver.Execute(cs, "INSERT INTO CustGroups (GroupName, Notes) VALUES ('VIP', '')")
        Dim acme = CInt(ProgramDriver.Scalar(cs, "NewCustomer"))
        ' GroupID 2 is written directly, which is VIP's ID when VIP is the first group added after
        ' the script's group 1.
        ProgramDriver.Execute(cs, "UPDATE Customers SET CustomerName = 'Acme', GroupID = 2 WHERE CustID = " & acme)
        ' Bolt keeps the group a new customer gets, 1.
        ProgramDriver.Execute(cs, "UPDATE Customers SET CustomerName = 'Bolt' WHERE CustID = " & CInt(ProgramDriver.Scalar(cs, "NewCustomer")))
        Return acme
    End Function

    Private Function OpenList(main As frmMain) As ContCustomers
        ' The menu click opens the customer list as the active tab; the cast fails if another kind
        ' of tab is active.
        main.mnuCustomers.PerformClick()
        Return CType(main.SandDockManager1.ActiveTabbedDocument, ContCustomers)
    End Function

    <Fact>
    Public Sub CustomerListFiltersByGroupAndText()
        ProgramDriver.Run(fixture, Sub(main)
                                       TwoCustomers()
                                       Dim list = OpenList(main)
                                       Assert.Equal("2 customers", list.Count_lbl.Text)
                                       ' Index 2 selects VIP, which leaves only Acme; index 0, set
                                       ' again below, clears the group filter so the text filter
                                       ' alone applies.
                                       list.cboCustGroup.SelectedIndex = 2
                                       Assert.Equal("1 customers", list.Count_lbl.Text)
                                       list.cboCustGroup.SelectedIndex = 0
                                       ' "bol" matches "Bolt" despite the case, so one customer is
                                       ' left, and the result list names the CustomerName column
                                       ' with its count.
                                       list.Filter_txt.Text = "bol"
                                       list.btnRunFilter.PerformClick()
                                       Assert.Equal("1 customers", list.Count_lbl.Text)
                                       Assert.Contains(list.Selected_results.Items.Cast(Of Windows.Forms.ToolStripItem), Function(i) i.Text = "CustomerName ( 1)")
                                       ' A number with a thousands separator, and a Like character inside the text
                                       list.Filter_txt.Text = "1,000"
                                       ' A number with a comma matches no customer and gives 0
                                       ' rather than an error.
                                       list.btnRunFilter.PerformClick()
                                       Assert.Equal("0 customers", list.Count_lbl.Text)
                                       list.Filter_txt.Text = "Bo[lt"
                                       ' The bracket is taken as a plain character, so "Bolt" does
                                       ' not match and the count is 0.
                                       list.btnRunFilter.PerformClick()
                                       Assert.Equal("0 customers", list.Count_lbl.Text)
                                   End Sub)
    End Sub

    ' A customer of group VIP keeps that group when saved from its tab (under Mono the group combo
    ' showed the list's first group), and Save takes the name still in its box; delete and undelete
    ' mark the record.
    <Fact>
    Public Sub CustomerIsEditedSavedDeletedAndUndeleted()
        ProgramDriver.Run(fixture, Sub(main)
                                       Dim cs = LorriLix.My.Settings.Database1ConnectionString
                                       Dim acme = TwoCustomers()
                                       main.Open_customer(acme)
                                       Dim tab = CType(main.SandDockManager1.ActiveTabbedDocument, ContCustomer)
                                       ' The group combo is found by its control name and must
                                       ' show VIP, not the list's first group.
                                       Assert.Equal("VIP", ProgramDriver.Find(Of Windows.Forms.ComboBox)(tab, "ComboBox1").Text)
                                       tab.btnEditCustomer.PerformClick()
                                       ' The box is focused as a user would focus it before
                                       ' typing, then given the new name.
                                       tab.Customer_txt.Select()
                                       tab.Customer_txt.Text = "Acme Ltd"
                                       tab.Savecmd.PerformClick()
                                       ' Querying by GroupID 2 checks both that the name was saved
                                       ' and that the group stayed VIP.
                                       Assert.Equal("Acme Ltd", ProgramDriver.Scalar(cs, "SELECT CustomerName FROM Customers WHERE GroupID = 2"))
                                       ' The handler is registered before the click because the
                                       ' message box blocks until it is answered.
                                       ProgramDriver.WhenOpens("Delete?", Sub(box) ProgramDriver.Click(box, "Yes"))
                                       tab.ToolStripDeleteCustomer.PerformClick()
                                       Assert.Equal(1, ProgramDriver.Scalar(cs, "SELECT DeleteMarked FROM Customers WHERE CustID = " & acme))
                                       ProgramDriver.WhenOpens("Un-delete?", Sub(box) ProgramDriver.Click(box, "Yes"))
                                       tab.ToolStripUnDeleteCustomer.PerformClick()
                                       Assert.Equal(0, ProgramDriver.Scalar(cs, "SELECT DeleteMarked FROM Customers WHERE CustID = " & acme))
                                       OpenList(main).cmdNewCustomer.PerformClick()
                                       ' The tab is named CU plus the padded ID; Acme and Bolt are
                                       ' 1 and 2, so the new customer is 3.
                                       Assert.Equal("CU000003", main.SandDockManager1.ActiveTabbedDocument.Name)
                                       ' A new customer once saved stays when later edits are discarded on close.
                                       Dim newTab = CType(main.SandDockManager1.ActiveTabbedDocument, ContCustomer)
                                       newTab.Customer_txt.Text = "Cog"
                                       newTab.Savecmd.PerformClick()
                                       ' Edit mode is entered again after the save, so the change
                                       ' to "Cog Two" is unsaved when the tab closes.
                                       newTab.btnEditCustomer.PerformClick()
                                       newTab.Customer_txt.Text = "Cog Two"
                                       ' Answering No to the unsaved-changes prompt discards "Cog
                                       ' Two", so the database keeps "Cog".
                                       ProgramDriver.WhenOpens("Unsaved Changes", Sub(box) ProgramDriver.Click(box, "No"))
                                       newTab.Close()
                                       Assert.Equal("Cog", ProgramDriver.Scalar(cs, "SELECT CustomerName FROM Customers WHERE CustID = 3"))
                                   End Sub)
    End Sub

    ' Field 7 is the group and field 8 the SLA; fields 35 to 38 make the customer's contact.
    <Fact>
    Public Sub ImportAddsTheFileCustomersWithTheirContacts()
        Dim file = Path.GetTempFileName()
        ' After AB1 (field 14), 21 commas leave fields 15 to 34 empty and put "Tom Ray" in field
        ' 35. Field 7 is 2, VIP's group, and "Town" is field 13, read back as Address4.
        IO.File.WriteAllText(file, "Cog,Mgr,0100,0700,cog@x.test,0101,www,2,1,Notes,1 Low Rd,,,Town,AB1" & New String(","c, 21) & "Tom Ray,0200,0790,tom@x.test" & vbCrLf)
        ProgramDriver.Run(fixture, Sub(main)
                                       Dim cs = LorriLix.My.Settings.Database1ConnectionString
                                       TwoCustomers()
                                       Dim list = OpenList(main)
                                       ProgramDriver.WhenOpens("Import Customer Format", Sub(box) ProgramDriver.Click(box, "Yes"))
                                       ProgramDriver.WhenOpens("Select Customer Import File", Sub(dialog)
                                                                                                  ' The path goes into the dialog's empty combo box,
                                                                                                  ' and then Open is clicked.
                                                                                                  dialog.Controls.OfType(Of Windows.Forms.ComboBox)().First(Function(c) c.Text = "").Text = file
                                                                                                  ProgramDriver.Click(dialog, "Open")
                                                                                              End Sub)
                                       list.cmdImportCustomers.PerformClick()
                                       ' Accepting after the import is what the final query
                                       ' checks, through the customer's name, group and address.
                                       list.ToolStripAccept.PerformClick()
                                       Assert.Equal("Tom Ray", ProgramDriver.Scalar(cs, "SELECT t.ContactName FROM Customers c JOIN Contacts t ON t.CustId = c.CustID WHERE c.CustomerName = 'Cog' AND c.GroupID = 2 AND c.Address4 = 'Town'"))
                                   End Sub)
    End Sub

    ' A contact added through its details dialog shows in the Contacts tab; a custom field of the
    ' customer screen shows the customer's value.
    <Fact>
    Public Sub CustomerTabsShowContactsAndCustomFields()
        ProgramDriver.Run(fixture, Sub(main)
                                       Dim cs = LorriLix.My.Settings.Database1ConnectionString
                                       Dim acme = TwoCustomers()
                                       ProgramDriver.Execute(cs, "UPDATE Customers SET Custom1 = 'Bob' WHERE CustID = " & acme)
                                       ' Turns on custom field 1 of the customer screen, labelled
                                       ' "Account", which shows Custom1.
                                       ProgramDriver.Execute(cs, "UPDATE CustomFields SET Text = 'Account', Enabled = 1 WHERE FormName = 'ContCustomer' AND FieldNumber = 1")
                                       main.RefeshCustomers()
                                       ' The main form's custom field table is refilled before the
                                       ' tab opens, so the tab sees the newly enabled field.
                                       main.CustomFieldsTableAdapter1.Fill(main.DsCustomFields1.CustomFields)
                                       main.Open_customer(acme)
                                       Dim tab = CType(main.SandDockManager1.ActiveTabbedDocument, ContCustomer)
                                       ' The first custom control holds Acme's Custom1 value.
                                       Assert.Equal("Bob", tab.CustomFieldPanel1.CustomControls(0).Text)
                                       ProgramDriver.WhenOpens("Contact Details", Sub(dialog)
                                                                                      CType(dialog, frmContactDetails).txtContactName.Text = "Ann Lee"
                                                                                      ProgramDriver.Click(dialog, "OK")
                                                                                  End Sub)
                                       ' The dialog handler above fills in the name and clicks OK
                                       ' during this click; the grid's first row then shows the
                                       ' new contact.
                                       tab.btnAddContact.PerformClick()
                                       Assert.Equal("Ann Lee", tab.ContactsGrid.Rows(0).Cells(0).Value)
                                   End Sub)
    End Sub
End Class
