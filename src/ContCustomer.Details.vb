' A docked tab document that loads one customer with its contacts, products, calls, links,
' attachments and emails into typed datasets, shows them in bound controls, and writes customer
' edits back through the customer table adapter. The constructor stores the customer id and
' new-customer flag, then fills every table; the Load handler sets button states from DeleteMarked
' and puts row counts in the tab captions. Two flags, bNewCustomer and bnewCustomerSave, are
' shared by the close, save and create-call paths to decide whether a never-saved new customer row
' is deleted on close. Contact and product edits go through modal dialogs or direct adapter
' deletes, after which the affected tables are refilled.
Imports System.ComponentModel
Imports TD.SandDock

Partial Public Class ContCustomer
    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' Set True by SaveChanges and never cleared in this class, so one save is enough to keep a new
    ''' customer row when the tab closes.
    ''' </summary>
    Private bnewCustomerSave As Boolean = False
    ''' <summary>
    ''' Fixed by the constructor; the closing handler and btnCreateCall read it to treat a new
    ''' customer differently.
    ''' </summary>
    Private bNewCustomer As Boolean = False

#Region "Loading Events"
    ''' <summary>
    ''' CustomerID must be set before LoadData, because every customer-scoped fill uses it as its
    ''' query parameter.
    ''' </summary>
    Public Sub New(ByVal CustId As Integer, Optional ByVal NewCustomer As Boolean = False)
        ' This call is required by the Windows Form Designer.
        bNewCustomer = NewCustomer
        CustomerID = CustId
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        LoadData()

        'CustomFields
        Dim DV As New DataView(frmMain.DsCustomFields1.CustomFields)
        ' Only custom field definitions tagged for this form are kept; the rest of the shared
        ' CustomFields table is filtered out.
        DV.RowFilter = "FormName = 'Contcustomer'"
        ' Passing BindingSource1 ties the custom fields to the same customer row as the other
        ' bound controls.
        CustomFieldPanel1.InitialiseFields(DV, Me.BindingSource1)

        ' Show_controls(False) runs only for an existing customer; a new customer skips it.
        If Not NewCustomer Then
            Show_controls(False)
        End If

    End Sub
    ''' <summary>
    ''' Customer-scoped tables are filled with CustomerID; the SLA, customer group and product group
    ''' tables are filled without it. Calling this again refills every table.
    ''' </summary>
    Private Sub LoadData()
        Me.GetCustomerTableAdapter1.Fill(Me.DsCustomer1.GetCustomer, CustomerID)
        Me.Get_Contacts_by_CustomerIDTableAdapter1.FillByCustomerID(Me.DsCustomer1.Get_Contacts_by_CustomerID, CustomerID)
        Me.GetSLAsTableAdapter.Fill(DSSLAConfig.GetSLAs)
        Me.CustGroupsTableAdapter.Fill(Me.DsCustomer1.CustGroups)
        Me.Get_Products_by_CustIDTableAdapter.Fill(Me.DsCustomer1.Get_Products_by_CustID, CustomerID)
        Me.Get_ProdGroupsTableAdapter.Fill(DSProducts.Get_ProdGroups)
        Me.Get_calls_by_CustIDTableAdapter.Fill(Me.DsCustomer1.Get_calls_by_CustID, CustomerID)
        Me.LinksTableAdapter.Fill(DsCustomer1.Links, CustomerID)
        Me.AttachmentsTableAdapter.Fill(DsCustomer1.Attachments, CustomerID)
        Me.Get_Email_By_CustIDTableAdapter.Fill(Me.DSEmails.Get_Email_By_CustID, Me.CustomerID)


    End Sub
    Public Sub DataRefresh()
        LoadData()
    End Sub

    ''' <summary>
    ''' WriteBoundValues and EndEdit run first so edits still pending in the controls are counted by
    ''' HasChanges. Example: a new customer saved once, then edited again and answered No, keeps its
    ''' stored row because bnewCustomerSave is True; only the later edits go unwritten.
    ''' </summary>
    Private Sub ContCustomer_Closing(ByVal sender As Object, ByVal e As DockControlClosingEventArgs) Handles Me.Closing
        Dim Result As New DialogResult

        WriteBoundValues(Me)
        Me.BindingSource1.EndEdit()
        If Me.DsCustomer1.HasChanges Then
            'ask if user wants to save changes
            Result = MessageBox.Show("You have unsaved changes. Do you want to save changes before exiting?", "Unsaved Changes", MessageBoxButtons.YesNoCancel)

            Select Case Result
                Case Windows.Forms.DialogResult.Cancel
                    ' Cancel keeps the tab open, but the customer list below is still refreshed.
                    e.Cancel = True
                Case Windows.Forms.DialogResult.No
                    If bNewCustomer AndAlso Not bnewCustomerSave Then
                        ' Answering No on a new customer that was never saved discards the whole
                        ' record, not just the edits.
                        Delete()
                    End If
                Case Windows.Forms.DialogResult.Yes
                    SaveChanges()
            End Select
        ElseIf bNewCustomer Then
            'if no changes in the dataset check for a deleted new customer
            If Not bnewCustomerSave Then
                ' A new customer with no pending changes that was never saved is removed as well,
                ' so closing an untouched new tab leaves no blank record.
                Delete()
            End If
        End If
        ' Runs after every branch, including Cancel.
        frmMain.RefeshCustomers()

    End Sub

    Private Sub CustomerCont_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim thedock As DockControl
        Dim GUIDDETS As Guid

        ' Under Mono a bound combo box selects the first item of its list once the tab joins the
        ' main form; this puts the customer's group, SLA and custom values back into the controls.
        Me.BindingSource1.ResetBindings(False)
        Me.SandDockManager1.Renderer = New TD.SandDock.Rendering.Office2003Renderer()
        System.Windows.Forms.ToolStripManager.VisualStylesEnabled = True

        ' Only the contacts tab's Guid is kept for activation below; the CustHardTab case does
        ' nothing.
        For Each thedock In Me.SandDockManager1.Documents
            Select Case thedock.Name
                Case "ContDetsTab"
                    GUIDDETS = thedock.Guid
                Case "CustHardTab"
            End Select
        Next

        'Disable elements if Customer is marked deleted
        'Show undelete
        If IsDBNull(Me.BindingSource1.Current("DeleteMarked")) Then
            Me.lblCustomerDeleted.Visible = False
            Savecmd.Enabled = True
            btnSaveClose.Enabled = True
            btnCreateCall.Enabled = True
            btnEditCustomer.Enabled = True
            ToolStripDeleteCustomer.Enabled = True
            ToolStripUnDeleteCustomer.Enabled = False
        Else
            If Me.BindingSource1.Current("DeleteMarked") = 1 Then
                Me.lblCustomerDeleted.Visible = True
                Savecmd.Enabled = False
                btnSaveClose.Enabled = False
                btnCreateCall.Enabled = False
                btnEditCustomer.Enabled = False
                ToolStripDeleteCustomer.Enabled = False
                ToolStripUnDeleteCustomer.Enabled = True
            Else
                Me.lblCustomerDeleted.Visible = False
                Savecmd.Enabled = True
                btnSaveClose.Enabled = True
                btnCreateCall.Enabled = True
                btnEditCustomer.Enabled = True
                ToolStripDeleteCustomer.Enabled = True
                ToolStripUnDeleteCustomer.Enabled = False
            End If
        End If

        ' Activates the tab whose Guid was found in the loop above.
        SandDockManager1.FindControl(GUIDDETS).Activate()

        ' Str puts a leading space before a non-negative number and Trim removes it, so 3 contacts
        ' gives "Contacts(3)".
        Me.ContDetsTab.TabText = "Contacts(" & Trim(Str(Me.BindingSource2.Count)) & ")"
        Me.ProductsTab.TabText = "Products(" & Trim(Str(Me.GetProductsbyCustIDBindingSource.Count)) & ")"
        Me.CallHistoryTab.TabText = "Call History(" & Trim(Str(Me.GetcallsbyCustIDBindingSource.Count)) & ")"
        Me.LinkTab.TabText = "Links(" & Trim(Str(Me.LinksBindingSource.Count)) & ")"
        Me.AttachTab.TabText = "Attachments(" & Trim(Str(Me.AttachmentsBindingSource.Count)) & ")"

        Me.EmailTab.TabText = "Email History(" & Trim(Str(Me.GetEmailByCustIDBindingSource.Count)) & ")"

        ' Only analyst id 1 gets the delete and undelete items made visible; for anyone else their
        ' visibility is left as set elsewhere.
        If frmMain.CurrentUser.AnalystID = 1 Then
            ToolStripDeleteCustomer.Visible = True
            ToolStripUnDeleteCustomer.Visible = True
        End If
        ' Called last, after bindings are reset and all controls are set up.
        HoldBoundValues(Me)

    End Sub
    ''' <summary>
    ''' Deletes row 0 of GetCustomer and pushes that delete to the database; the table is expected
    ''' to hold the single row filled for CustomerID, and an empty table makes Rows(0) throw.
    ''' </summary>
    Private Sub Delete()
        Me.BindingSource1.EndEdit()
        Me.DsCustomer1.GetCustomer.Rows(0).Delete() 'delete new customer
        Me.GetCustomerTableAdapter1.Update(DsCustomer1.GetCustomer)
    End Sub
    ''' <summary>
    ''' Only the GetCustomer table is written here; contacts and products are changed directly in
    ''' the database by their own adapters. The save flag is set for existing customers too, but it
    ''' is only read when bNewCustomer is True.
    ''' </summary>
    Private Sub SaveChanges()
        HourGlass(True)
        WriteBoundValues(Me)
        Me.BindingSource1.EndEdit()
        Me.GetCustomerTableAdapter1.Update(DsCustomer1.GetCustomer)
        bnewCustomerSave = True
        HourGlass(False)
    End Sub
#End Region
#Region "Cmd Buttons"
    Private Sub Savecmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Savecmd.Click
        SaveChanges()
        frmMain.DisplayText("Customer " & CustID_txt.Text & " Saved")

    End Sub
    Private Sub Phone_txt_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub
    Private Sub ContactsGrid_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
#End Region

#Region "Contacts"
    ''' <summary>
    ''' HourGlass is reset whether or not a contact is selected. The contacts refill uses
    ''' CInt(CustID_txt.Text), so it throws if that text is not a number.
    ''' </summary>
    Private Sub OpenContact()

        Dim thecontact As frmContactDetails
        Dim contactid As Integer

        HourGlass(True)

        If Me.BindingSource2.Current Is Nothing Then
        Else
            'Get the contactid from the selected grid row and then open the contact form
            contactid = Me.BindingSource2.Current("ContactID")
            thecontact = New frmContactDetails(contactid, False)
            thecontact.ShowDialog()
            Me.Get_Contacts_by_CustomerIDTableAdapter1.FillByCustomerID(Me.DsCustomer1.Get_Contacts_by_CustomerID, CInt(Me.CustID_txt.Text))
        End If

        HourGlass(False)

    End Sub

    Private Sub ContactsGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        OpenContact()
    End Sub
#End Region

#Region "Buttons"
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A blank contact is inserted first so the dialog opens on a real contact id, passed with True
    ''' as a new contact; the refill afterwards shows whatever the dialog left.
    ''' </summary>
    Private Sub btnAddContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddContact.Click

        Dim newcontactid As Integer
        Dim thecontact As frmContactDetails

        newcontactid = CInt(Me.Get_Contacts_by_CustomerIDTableAdapter1.AddNewContact("", CInt(Me.CustID_txt.Text), "", "", ""))
        thecontact = New frmContactDetails(newcontactid, True)
        thecontact.ShowDialog()
        Me.Get_Contacts_by_CustomerIDTableAdapter1.FillByCustomerID(Me.DsCustomer1.Get_Contacts_by_CustomerID, CInt(Me.CustID_txt.Text))
    End Sub

    Private Sub btnEditContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditContact.Click
        OpenContact()
    End Sub

    Private Sub btnDeleteContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteContact.Click
        If Not Me.BindingSource2.Current Is Nothing Then
            If MsgBox("Are you sure you want to delete the highlighted line?", _
                        MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete?") = MsgBoxResult.Yes Then

                ' The contact is deleted in the database by its ContactID rather than removed from
                ' the dataset, so the refill is what takes it off the grid.
                Get_Contacts_by_CustomerIDTableAdapter1.Delete(Me.BindingSource2.Current("ContactID"))
                Me.Get_Contacts_by_CustomerIDTableAdapter1.FillByCustomerID(Me.DsCustomer1.Get_Contacts_by_CustomerID, CInt(Me.CustID_txt.Text))
            End If
        End If
    End Sub

    Private Sub btnCreateCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateCall.Click

        Dim iContactID As Integer
        Dim sSLA As String
        Dim CustId As Integer
        Dim CustName As String

        ' A new customer is saved before the call is created, which also sets bnewCustomerSave so
        ' closing the tab keeps the row.
        If bNewCustomer Then
            SaveChanges()
        End If

        HourGlass(True)
        If Not BindingSource2.Current Is Nothing Then
            iContactID = BindingSource2.Current("ContactID")
        Else
            ' 0 is passed when no contact row is current.
            iContactID = 0
        End If
        sSLA = cmbSLA.SelectedValue

        'Get Customer Info
        CustId = CustID_txt.Text
        CustName = Customer_txt.Text

        frmMain.New_call(CustId, CustName, sSLA, iContactID, True)
        HourGlass(False)
    End Sub

#End Region
#Region "Products"
    ''' <summary>
    ''' Each change of selected product group refills the per-group product list for this customer
    ''' and that group's PRODGROUPID.
    ''' </summary>
    Private Sub GetProdGroupsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetProdGroupsBindingSource.CurrentChanged
        Dim prodgroup As Integer
        If Not Me.GetProdGroupsBindingSource.Current Is Nothing Then
            prodgroup = Me.GetProdGroupsBindingSource.Current("PRODGROUPID")
            Me.Get_Products_by_CustId_ProdGroupTableAdapter.Fill(Me.DsCustomer1.Get_Products_by_CustId_ProdGroup, CustomerID, prodgroup)
        End If
    End Sub
    ''' <summary>
    ''' Refills the full product list and product groups and updates the Products tab count to
    ''' match.
    ''' </summary>
    Private Sub RefreshProducts()
        HourGlass(True)
        Me.Get_Products_by_CustIDTableAdapter.Fill(Me.DsCustomer1.Get_Products_by_CustID, CustomerID)
        Me.Get_ProdGroupsTableAdapter.Fill(DSProducts.Get_ProdGroups)
        Me.ProductsTab.TabText = "Products(" & Trim(Str(Me.GetProductsbyCustIDBindingSource.Count)) & ")"
        HourGlass(False)
    End Sub
    Private Sub btnAddProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddProduct.Click

        Dim theproduct As frmProducts

        If Not Me.GetProdGroupsBindingSource.Current Is Nothing Then
            ' Needs a current product group; the dialog receives this customer and that group's
            ' PRODGROUPID.
            theproduct = New frmProducts(CustomerID, Me.GetProdGroupsBindingSource.Current("PRODGROUPID"))
            theproduct.ShowDialog()
            RefreshProducts()
        End If
    End Sub

    Private Sub btnDeleteProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteProduct.Click

        If Not Me.GetProductsbyCustIdProdGroupBindingSource.Current Is Nothing Then
            If MsgBox("Are you sure you want to delete the highlighted line?", _
                    MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete?") = MsgBoxResult.Yes Then
                HourGlass(True)
                ' Deletes by CustProdID from the per-group list in the database; RefreshProducts
                ' then reloads the tables and recounts the tab caption.
                Me.Get_Products_by_CustId_ProdGroupTableAdapter.Delete(Me.GetProductsbyCustIdProdGroupBindingSource.Current("CustProdID"))
                RefreshProducts()
                HourGlass(False)
            End If
        End If
    End Sub

#End Region

    Private Sub btnSaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveClose.Click
        SaveChanges()
        frmMain.DisplayText("Customer " & CustID_txt.Text & " Saved")
        ' Close runs ContCustomer_Closing after the save, so a saved new customer is not deleted
        ' there.
        Me.Close()
    End Sub


    Private Sub cmdOpenCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenCall.Click
        Dim id As Integer
        If Not Me.GetcallsbyCustIDBindingSource.Current Is Nothing Then
            HourGlass(True)
            ' CallID is read from the current row cast to DataRowView and passed to
            ' frmMain.Open_call with False.
            id = CInt(CType(Me.GetcallsbyCustIDBindingSource.Current, DataRowView).Item("CallID"))
            frmMain.Open_call(id, False)
            HourGlass(False)
        End If
    End Sub


End Class
