' Handles the customer tab's secondary actions: copying the name and address to the clipboard,
' linking the customer to calls, customers and knowledge base entries, managing file attachments,
' and working with the customer's email history. Each handler that changes data writes through a
' table adapter and then refills the matching dataset table for CustomerID, so the bound grids and
' the attachments tab caption show what the database holds. Show_controls switches the customer
' fields between locked and editable. The delete and undelete handlers flip the same set of
' buttons in opposite directions, so the form's enabled state follows the customer's deleted flag.
Imports System.Windows.Forms
Imports TD.SandDock
Partial Public Class ContCustomer
    Inherits TD.SandDock.UserTabbedDocument

#Region "Link/Attach Events"
    ''' <summary>
    ''' Builds a plain text block of the customer name followed by each non-blank address line on
    ''' its own line, e.g. name "Acme", Address1 "1 Road", Address2 blank, Address3 "Town" gives
    ''' three lines with no empty row between them.
    ''' </summary>
    Private Sub cmdCopyAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCopyAddress.Click
        Dim dataObj As New DataObject

        ' The name is always included, even when empty, so the block can begin with a newline.
        Dim strTemp As String = Customer_txt.Text
        If Trim(Address1_txt.Text) <> "" Then
            strTemp = strTemp & ControlChars.NewLine & Address1_txt.Text
        End If
        If Trim(Address2_txt.Text) <> "" Then
            strTemp = strTemp & ControlChars.NewLine & Address2_txt.Text
        End If
        If Trim(Address3_txt.Text) <> "" Then
            strTemp = strTemp & ControlChars.NewLine & Address3_txt.Text
        End If
        If Trim(Address4_txt.Text) <> "" Then
            strTemp = strTemp & ControlChars.NewLine & Address4_txt.Text
        End If
        If Trim(Address5_txt.Text) <> "" Then
            strTemp = strTemp & ControlChars.NewLine & Address5_txt.Text
        End If

        ' Storing the block as DataFormats.Text lets any program that accepts plain text paste it.
        dataObj.SetData(DataFormats.Text, strTemp)

        Clipboard.SetDataObject(dataObj)
    End Sub

    Private Sub btnOpenLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenLink.Click
        HourGlass(True)
        ' The three TYPE checks are independent; a TYPE other than CALL, CUST or KB opens nothing
        ' and only toggles the hourglass.
        If Not LinksBindingSource.Current Is Nothing Then
            ' ID is the key of the linked item that gets opened, not of the link row itself, which
            ' btnDeleteLink_Click removes by LINKID.
            Dim ID As Integer = LinksBindingSource.Current.item("ID")
            If LinksBindingSource.Current.item("TYPE") = "CALL" Then
                frmMain.Open_call(ID, FALSE)
            End If
            If LinksBindingSource.Current.item("TYPE") = "CUST" Then
                frmMain.Open_customer(ID, FALSE)
            End If
            If LinksBindingSource.Current.item("TYPE") = "KB" Then
                frmMain.Open_Kbase(ID, FALSE)
            End If
        End If
        HourGlass(False)
    End Sub

    Private Sub mnuLinkCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLinkCall.Click
        ' The second frmAddLink argument differs per menu item (1 here, 2 for customers, 3 for
        ' knowledge base) while the third is 2 in all three handlers.
        Dim f As New frmAddLink(CustomerID, 1, 2)
        f.ShowDialog()
        ' The links table is refilled after the modal dialog closes whether or not a link was
        ' added, so the grid picks up any new row.
        Me.LinksTableAdapter.Fill(Me.DsCustomer1.Links, CustomerID)
    End Sub

    Private Sub mnuLinkCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLinkCustomer.Click
        Dim f As New frmAddLink(CustomerID, 2, 2)
        f.ShowDialog()
        Me.LinksTableAdapter.Fill(Me.DsCustomer1.Links, CustomerID)
    End Sub

    Private Sub mnuLinkKB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLinkKB.Click
        Dim f As New frmAddLink(CustomerID, 3, 2)
        f.ShowDialog()
        Me.LinksTableAdapter.Fill(Me.DsCustomer1.Links, CustomerID)
    End Sub

    Private Sub btnDeleteLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLink.Click
        HourGlass(True)
        If Not LinksBindingSource.Current Is Nothing Then
            ' Deletes by the selected row's LINKID without asking for confirmation, unlike the
            ' attachment and email deletes, then refills so the grid no longer shows the row.
            Me.LinksTableAdapter.Delete(LinksBindingSource.Current.item("LINKID"))
            Me.LinksTableAdapter.Fill(Me.DsCustomer1.Links, CustomerID)
        End If
        HourGlass(False)
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' Checking Count first means Current is a real row; AttachName holds the file path, which
        ' is checked for existence before Process.Start opens it with its associated program.
        If AttachmentsBindingSource.Count > 0 Then
            If FileExists(AttachmentsBindingSource.Current.item("AttachName")) Then
                System.Diagnostics.Process.Start(AttachmentsBindingSource.Current.item("AttachName"))
            Else
                MsgBox("Attachent does not exist. Please check and try again!", MsgBoxStyle.Exclamation, "No Attachment Found")
            End If
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim dlg As New System.Windows.Forms.OpenFileDialog
        dlg.Filter = "Any Files|*.*"
        dlg.Title = "Select any File"
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            If dlg.FileName <> "" Then
                ' Inserts the chosen path, the customer ID, two zeros and today's date with the
                ' time cut off straight into the database.
                Me.AttachmentsTableAdapter.Insert(dlg.FileName, CustomerID, 0, 0, Date.Now.Date)
                ' Update pushes any pending dataset changes before Fill reloads the attachments
                ' for this customer.
                Me.AttachmentsTableAdapter.Update(Me.DsCustomer1.Attachments)
                Me.AttachmentsTableAdapter.Fill(Me.DsCustomer1.Attachments, CustomerID)
                'counts Attachments for TAB
                Me.AttachmentsBindingSource.MoveLast()
                ' Caption shows the row count, e.g. 3 rows gives "Attachments(3)"; Str puts a
                ' leading space before positive numbers, which Trim removes.
                AttachTab.TabText = "Attachments(" & Trim(Str(AttachmentsBindingSource.Count)) & ")"
            End If
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If Not AttachmentsBindingSource.Current Is Nothing Then
            If MsgBox("Are you sure you want to delete the highlighted line?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete?") = MsgBoxResult.Yes Then
                ' Deletes by ATTACHID only after a Yes answer; the refill that follows lets the
                ' caption count drop by one.
                Me.AttachmentsTableAdapter.Delete(AttachmentsBindingSource.Current.item("ATTACHID"))
                Me.AttachmentsTableAdapter.Fill(Me.DsCustomer1.Attachments, CustomerID)
                AttachTab.TabText = "Attachments(" & Trim(Str(AttachmentsBindingSource.Count)) & ")"
            End If
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Each GotFocus handler selects the whole text so typing replaces the field's contents instead
    ''' of inserting into them.
    ''' </summary>
    Private Sub Customer_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Customer_txt.GotFocus
        Customer_txt.SelectAll()
    End Sub

    Private Sub Address1_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Address1_txt.GotFocus
        Address1_txt.SelectAll()
    End Sub

    Private Sub Address2_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Address2_txt.GotFocus
        Address2_txt.SelectAll()
    End Sub

    Private Sub Address3_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Address3_txt.GotFocus
        Address3_txt.SelectAll()
    End Sub

    Private Sub Address4_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Address4_txt.GotFocus
        Address4_txt.SelectAll()
    End Sub

    Private Sub Address5_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Address5_txt.GotFocus
        Address5_txt.SelectAll()
    End Sub

    Private Sub Manager_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Manager_txt.GotFocus
        Manager_txt.SelectAll()
    End Sub

    Private Sub Phone_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Phone_txt.GotFocus
        Phone_txt.SelectAll()
    End Sub

    Private Sub Fax_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Fax_txt.GotFocus
        Fax_txt.SelectAll()
    End Sub

    Private Sub Email_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Email_txt.GotFocus
        Email_txt.SelectAll()
    End Sub

    Private Sub Web_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Web_txt.GotFocus
        Web_txt.SelectAll()
    End Sub

    Private Sub txtNotes_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNotes.GotFocus
        txtNotes.SelectAll()
    End Sub

    Private Sub btnEditCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCustomer.Click
        ' Unlocks the customer fields for editing; nothing in this class calls
        ' Show_controls(False).
        Show_controls(True)
    End Sub
    ''' <summary>
    ''' True makes text boxes editable and combo boxes enabled, False locks them; only direct
    ''' children of GrpCustomer and CustomFieldPanel1 are touched, so controls nested in child
    ''' containers keep their state.
    ''' </summary>
    Private Sub Show_controls(ByVal bshow As Boolean)

        Dim ctl As System.Windows.Forms.Control

        For Each ctl In Me.GrpCustomer.Controls
            If TypeOf ctl Is System.Windows.Forms.TextBox Then
                Dim txtctrl As System.Windows.Forms.TextBox = DirectCast(ctl, System.Windows.Forms.TextBox)

                If bshow = False Then
                    txtctrl.ReadOnly = True
                Else
                    txtctrl.ReadOnly = False
                End If
            End If

            If TypeOf ctl Is System.Windows.Forms.ComboBox Then
                ctl.Enabled = bshow
            End If
        Next

        For Each ctl In Me.CustomFieldPanel1.Controls
            If TypeOf ctl Is System.Windows.Forms.TextBox Then
                Dim txtctrl As System.Windows.Forms.TextBox = DirectCast(ctl, System.Windows.Forms.TextBox)

                If bshow = False Then
                    txtctrl.ReadOnly = True
                Else
                    txtctrl.ReadOnly = False
                End If
            End If

            If TypeOf ctl Is System.Windows.Forms.ComboBox Then
                ctl.Enabled = bshow
            End If
        Next
        ' Set after both loops so the customer ID stays read-only even when every other field is
        ' unlocked.
        CustID_txt.ReadOnly = True
    End Sub

#Region "Email Events"
    Private Sub ToolStripOpenEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripOpenEmail.Click
        Dim EmailID As Integer
        HourGlass(True)
        ' With no selected email row, nothing opens and only the hourglass toggles.
        If Not Me.GetEmailByCustIDBindingSource.Current Is Nothing Then
            EmailID = Me.GetEmailByCustIDBindingSource.Current.item("EMAILID")
            ' Passes the selected EMAILID and the current contact fields to frmEmail, with False
            ' as the last argument, then reloads the email list after the modal dialog closes.
            Dim F As New frmEmail(EmailID, CustID_txt.Text, Customer_txt.Text, Phone_txt.Text, Email_txt.Text, Address1_txt.Text, Address2_txt.Text, Address3_txt.Text, Address4_txt.Text, Address5_txt.Text, False)
            F.ShowDialog()
            Me.Get_Email_By_CustIDTableAdapter.Fill(Me.DSEmails.Get_Email_By_CustID, CustomerID)
        End If
        HourGlass(False)
    End Sub

    Private Sub ToolStripNewEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripNewEmail.Click
        Dim lngEMAILID As Integer
        HourGlass(True)

        ' Creates the email history row first, with the current time, customer, email address and
        ' blank remaining fields, so frmEmail receives an existing EMAILID; the last argument True
        ' marks it as new, in contrast to ToolStripOpenEmail_Click.
        lngEMAILID = EmailHistoryTableAdapter.Insert_Email(Now, CustomerID, Email_txt.Text, "", "", "", "")

        Dim F As New frmEmail(lngEMAILID, CustID_txt.Text, Customer_txt.Text, Phone_txt.Text, Email_txt.Text, Address1_txt.Text, Address2_txt.Text, Address3_txt.Text, Address4_txt.Text, Address5_txt.Text, True)
        F.ShowDialog()
        Me.Get_Email_By_CustIDTableAdapter.Fill(Me.DSEmails.Get_Email_By_CustID, CustomerID)
        HourGlass(False)
    End Sub

    Private Sub ToolStripDeleteEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDeleteEmail.Click
        Dim EMAILID As Integer
        HourGlass(True)
        If Not Me.GetEmailByCustIDBindingSource.Current Is Nothing Then
            If MsgBox("Are you sure you want to delete the highlighted line?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete?") = MsgBoxResult.Yes Then
                EMAILID = Me.GetEmailByCustIDBindingSource.Current.item("EMAILID")
                ' Deletes through EmailHistoryTableAdapter but refills through
                ' Get_Email_By_CustIDTableAdapter, the adapter behind the bound email list.
                EmailHistoryTableAdapter.Delete(EMAILID)
                Me.Get_Email_By_CustIDTableAdapter.Fill(Me.DSEmails.Get_Email_By_CustID, CustomerID)
            End If
        End If
        HourGlass(False)
    End Sub

#End Region

    Private Sub ToolStripDeleteCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDeleteCustomer.Click
        If MsgBox("Are you sure you want to delete this customer?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete?") = MsgBoxResult.Yes Then
            ' Passes 1 to Update_CustDelete to mark the customer deleted, then disables saving,
            ' call creation and editing, and swaps which of the delete and undelete items is
            ' enabled.
            GetCustomerTableAdapter1.Update_CustDelete(CustomerID, 1)
            lblCustomerDeleted.Visible = True
            Savecmd.Enabled = False
            btnSaveClose.Enabled = False
            btnCreateCall.Enabled = False
            btnEditCustomer.Enabled = False
            ToolStripDeleteCustomer.Enabled = False
            ToolStripUnDeleteCustomer.Enabled = True
        End If
    End Sub

    Private Sub ToolStripUnDeleteCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripUnDeleteCustomer.Click
        If MsgBox("Are you sure you want to un-delete this customer?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Un-delete?") = MsgBoxResult.Yes Then
            ' Passes 0 to Update_CustDelete and restores every control that the delete handler
            ' turned off, so the two handlers must keep the same control list.
            GetCustomerTableAdapter1.Update_CustDelete(CustomerID, 0)
            lblCustomerDeleted.Visible = False
            Savecmd.Enabled = True
            btnSaveClose.Enabled = True
            btnCreateCall.Enabled = True
            btnEditCustomer.Enabled = True
            ToolStripDeleteCustomer.Enabled = True
            ToolStripUnDeleteCustomer.Enabled = False
        End If
    End Sub
End Class
