' Implements the command side of a call document that is hosted as a tabbed dock document:
' reassigning the call, emailing the new analyst, saving, closing, reopening, attachments, SLA
' hours and printing. Most edits go through the current row of CallBindingSource. They are then
' persisted by SaveCallDetails, which first flushes the form's bound values and pending edits and
' then updates the call and call-notes tables. Several actions run SaveCallDetails and then refill
' GetCall for mvarCallID, so the form shows what the database now holds. bNewCall links saving and
' closing: a call that was never saved is deleted from the database if the user discards changes
' on close.
Imports System.Net
Imports System.Net.Mail

Partial Public Class ContCall
  Inherits TD.SandDock.UserTabbedDocument

  ''' <summary>
  ''' Builds a two-level Reassign menu, with one item per call group and one child per user in that
  ''' group. Group_ID 0 is left out. A NULL Connected value shows the not-logged-on image, the same
  ''' as False.
  ''' </summary>
  Private Sub Load_ReassignMenu()

    Dim dtgroups = DsCall.Callgroups
    Dim dtAnal = DsCall.CallUsers

    ' Clearing first means that calling this again rebuilds the menu rather than appending
    ' duplicates.
    mnuReassign.DropDownItems.Clear()
    For Each dr As DataRow In dtgroups.Rows
      If dr("Group_ID") <> 0 Then
        Dim itm As New ToolStripMenuItem
        itm.Text = dr("Group_Name")
        ' Group items carry "0000" in the user half of their name and have no click handler, so
        ' only user items can trigger a reassignment.
        itm.Name = CStr(dr("Group_ID")).PadLeft(4, "0"c) & "0000"
        For Each dra As DataRow In dtAnal.Rows
          If dra("Group_ID") = dr("Group_ID") Then
            Dim itmA As New ToolStripMenuItem
            If Not IsDBNull(dra("Connected")) Then
              If dra("Connected") = True Then
                itmA.Image = imgLoggedOn
              Else
                itmA.Image = imgNotLoggedOn
              End If
            Else
              itmA.Image = imgNotLoggedOn
            End If
            itmA.ImageTransparentColor = Color.Magenta
            itmA.Text = dra("User_Name")
            ' The item name packs both IDs as two four-digit fields, which reassign_Click splits
            ' apart again. For example, group 12 and user 7 give "00120007". IDs are expected to
            ' fit in four digits for the split to line up.
            itmA.Name = CStr(dr("Group_ID")).PadLeft(4, "0"c) & CStr(dra("USER_ID")).PadLeft(4, "0"c)
            AddHandler itmA.Click, AddressOf reassign_Click
            itm.DropDownItems.Add(itmA)
          End If
        Next
        mnuReassign.DropDownItems.Add(itm)
      End If
    Next
  End Sub

#Region "Control Handlers"

  Private Sub reassign_Click(ByVal Sender As Object, ByVal e As EventArgs)

    Dim grpindex, AnalIndex As Integer
    ' Characters 0–3 hold the group ID and characters 4–7 hold the analyst ID, so "00120007"
    ' parses to 12 and 7.
    grpindex = CInt(CType(Sender, ToolStripMenuItem).Name.Substring(0, 4))
    AnalIndex = CInt(CType(Sender, ToolStripMenuItem).Name.Substring(4, 4))

    Dim intResp As MsgBoxResult
    intResp = MsgBox("Are you sure you want to reassign call " & CallID_lbl.Text & " to " & CType(Sender, ToolStripMenuItem).Text, MsgBoxStyle.YesNo)

    ' 6 is the numeric value of MsgBoxResult.Yes.
    If intResp = 6 Then
      CallBindingSource.Current.item("CallAnalystID") = AnalIndex
      CallBindingSource.Current.item("CallGroupID") = grpindex
      ' Saving before the refill keeps the new analyst and group from being lost when GetCall is
      ' reloaded from the database.
      SaveCallDetails()
      GetCallTableAdapter.Fill(DsCall.GetCall, mvarCallID)

      ' The email offer appears only when email is turned on in the main form's settings, and only
      ' after the reassignment has already been saved.
      If frmMain.mvarEmail.UseEmail Then
        If MsgBox("Do you wish to email " & CType(Sender, ToolStripMenuItem).Text & " to let them know they have a call assigned to them?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Email Analyst?") = MsgBoxResult.Yes Then
          EmailUser(AnalIndex,CallID_lbl.Text)
        End If
      End If

    End If
  End Sub
  ''' <summary>
  ''' Sends a plain notification to one user. The user's address is looked up by ID in a freshly
  ''' filled CallUsers table, and the server settings come from the main form. Missing SMTP settings
  ''' or a missing address stop the send with a message, and any send failure is shown in a message
  ''' box instead of being thrown.
  ''' </summary>
  Private Sub EmailUser(ByVal UserID As Integer, ByVal CallID As String)
    Dim msg As New MailMessage
    Dim ToAddress As String = ""

    If frmMain.mvarEmail.SMTPOutgoing = "" Then
      MsgBox("Your SMTP settings are not set. Go to Options to set these up!", MsgBoxStyle.Exclamation, "SMTP settings not found")
      Exit Sub
    End If

    'get user email address
    CallUsersTableAdapter.Fill(DsCall.CallUsers)
    Dim dta = DsCall.CallUsers
    ' If several rows match, the last one's address wins. If none match, or the address is NULL,
    ' ToAddress stays empty and the check below stops the send.
    For Each dr As DataRow In dta.Rows
      If dr("User_ID") = UserID Then
        ToAddress = dr("Email") & ""
      End If
    Next

    If ToAddress = "" Then
      MsgBox("This user has no email setup", MsgBoxStyle.Information, "No Email Found")
      Exit Sub
    End If

    Try
      Dim smtp As New SmtpClient

      smtp.Host = frmMain.mvarEmail.SMTPOutgoing
      smtp.UseDefaultCredentials = False

      ' The sender is the current analyst's own address when one is set; otherwise the configured
      ' reply-to address is used.
      If frmMain.CurrentUser.Email <> "" Then
        msg.From = New MailAddress(frmMain.CurrentUser.Email)
      Else
        msg.From = New MailAddress(frmMain.mvarEmail.ReplyTo)
      End If

      msg.To.Add(ToAddress)
      msg.Subject = "You have been assigned the following call ID " & CallID
      msg.Body = "This call was assigned to you by " & frmMain.CurrentUser.AnalystName.ToString & " at " & Format(Now(), "hh:mm:ss") & " on " & Now.Date

      'get port
      If frmMain.mvarEmail.Port = "" Then
        ' An empty port setting falls back to 25, the standard SMTP port. A non-numeric setting
        ' makes CInt throw, which the Catch below reports.
        smtp.Port = 25
      Else
        smtp.Port = CInt(frmMain.mvarEmail.Port)
      End If

      'get credentials
      If frmMain.mvarEmail.UseCred = True Then
        Dim SMTPSettings As New NetworkCredential
        SMTPSettings.UserName = frmMain.mvarEmail.Username
        SMTPSettings.Password = frmMain.mvarEmail.Password
        ' Credentials is assigned after UseDefaultCredentials, so the configured name and password
        ' replace the default credentials.
        smtp.UseDefaultCredentials = True
        smtp.Credentials = SMTPSettings
      End If

      smtp.Send(msg)
      msg.Dispose()

    Catch exc As Exception
      MsgBox(exc.Message)
    End Try

  End Sub
  Private Sub Load_Controls()

  End Sub

  ''' <summary>
  ''' Writing the bound values and ending the edit first makes pending control edits count toward
  ''' HasChanges. Yes saves only if validation passes, and otherwise keeps the document open. No
  ''' discards the changes, and for a call that was never saved it also deletes the call row. Cancel
  ''' keeps the document open and skips the recent-calls refresh.
  ''' </summary>
  Private Sub ContCall_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
    'This code is for closing down the control and ensuring that the user knows that they
    'have unsaved data if they want to exit

    'check if the datasets have changes
    WriteBoundValues(Me)
    CallBindingSource.EndEdit()
    ' Not binds more loosely than =, so this reads as Not (HasChanges = False), which is simply
    ' HasChanges.
    If Not DsCall.HasChanges = False Then
      Select Case MessageBox.Show("You have unsaved changes. Do you want to save changes before exiting?", "Unsaved Changes", MessageBoxButtons.YesNoCancel)
        Case DialogResult.Yes
          If ValidateCallTab() = True Then
            SaveCallDetails()
          Else
            e.Cancel = True
          End If
        Case DialogResult.Cancel
          e.Cancel = True
          Exit Sub
        Case DialogResult.No
          If bNewCall Then GetCallTableAdapter.Delete(mvarCallID)
      End Select
    End If

    'if the dockcontrol is closing then disable the item in the recently used list
    frmMain.RefreshCalls()

  End Sub
  ''' <summary>
  ''' Flags each empty required field (heading and description) with its own ErrorProvider. The
  ''' function's return variable is first used as an "error found" flag and then inverted, so it
  ''' returns True only when both fields have text.
  ''' </summary>
  Private Function ValidateCallTab() As Boolean
    If txtCallHeading.Text = "" Then
      Dim ErrorProv As New ErrorProvider
      ErrorProv.SetError(txtCallHeading, "Enter a valid Call Heading")
      ValidateCallTab = True
    End If
    If txtCallDescription.Text = "" Then
      Dim ErrorProv As New ErrorProvider
      ErrorProv.SetError(txtCallDescription, "Enter a valid Call Description")
      ValidateCallTab = True
    End If

    If ValidateCallTab = True Then
      ValidateCallTab = False
    Else
      ValidateCallTab = True
    End If

  End Function

#End Region

#Region "General Calls Form Code"
  ''' <summary>
  ''' Activates the CallNotesTab document before anything else. It then selects the first contact
  ''' and sets up custom fields for the "Contcall" form against the call's binding source.
  ''' HoldBoundValues runs last, so its snapshot matches what the controls display after the binding
  ''' reset.
  ''' </summary>
  Private Sub CallCont_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    Me.SandDockManager1.Renderer = New TD.SandDock.Rendering.Office2003Renderer
    ToolStripManager.VisualStylesEnabled = True
    'select the call details page
    Dim tempid As Guid

    'loop through controls
    Dim tabdoc As TD.SandDock.DockControl
    For Each tabdoc In SandDockManager1.Documents()
      Select Case tabdoc.Name
        Case "CallNotesTab"
          ' The tab is located by name and then activated through its Guid, because FindControl
          ' looks documents up by Guid.
          tempid = tabdoc.Guid
          Exit For
      End Select
    Next
    SandDockManager1.FindControl(tempid).Activate()

    load_StaticCallDetails()
    ContactsBindingSource.Position = 0
    Try
    Catch ex As Exception

    End Try


    Dim custview As New DataView(frmMain.DsCustomFields1.CustomFields)
    custview.RowFilter = "FormName = 'Contcall'"
    CustomFieldPanel1.InitialiseFields(custview, CallBindingSource)
    ' Under Mono a bound combo box selects the first item of its list once the tab joins the main
    ' form, and finds the call's Int32 severity among the list's Decimal IDs only as a Decimal; this
    ' puts the call's contact, issue, severity and custom values back into the controls.
    AddHandler cboPriority.DataBindings("SelectedValue").Format, Sub(s As Object, ev As ConvertEventArgs) ev.Value = CDec(ev.Value)
    CallBindingSource.ResetBindings(False)
    HoldBoundValues(Me)

    'reset first opened
    FirstOpened = False

  End Sub
  ''' <summary>
  ''' Selects the first contact whenever the contacts table has rows. With no contacts the combo box
  ''' is left unchanged.
  ''' </summary>
  Private Sub load_StaticCallDetails()

    Dim dtContacts = DsCall.Contacts

    Dim dtSev = DsCall.Get_Severites

    If dtContacts.Rows.Count > 0 Then
      cboContacts.SelectedIndex = 0
    End If

  End Sub
  Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    'save the general call dets
    SaveCallDetails()
  End Sub
  ''' <summary>
  ''' The order matters: the form's bound values are written back and both binding sources end their
  ''' edits before the adapters update, so the newest text reaches the rows being saved. Clearing
  ''' bNewCall afterwards stops a later close-without-saving from deleting the now saved call.
  ''' </summary>
  Private Sub SaveCallDetails()

    HourGlass(True)

    WriteBoundValues(Me)
    CallBindingSource.EndEdit()
    CallNotesBindingSource.EndEdit()
    GetCallTableAdapter.Update(DsCall.GetCall)
    GetCallNotesTableAdapter.Update(DsCall.GetCallNotes)

    bNewCall = False
    HourGlass(False)

  End Sub
  Private Sub Savecmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Savecmd.Click
    SaveCallDetails()
  End Sub
  Private Sub SandDockManager1_ActiveTabbedDocumentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SandDockManager1.ActiveTabbedDocumentChanged

    'the document has been changed
    Try
      Select Case SandDockManager1.ActiveTabbedDocument.Name
        Case "HistoryTab"
      End Select
    Catch ex As Exception

    End Try

  End Sub
#End Region

#Region "CallHistoryProfile"
  ''' <summary>
  ''' Opens the call selected in the customer's call-history grid in its own document. With no
  ''' current row, only the cursor is toggled.
  ''' </summary>
  Private Sub cmdOpenCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenCall.Click
    'open the call the user selected in the grid
    Dim CallID As Integer
    Dim PaddedcallID As String
    HourGlass(True)
    If GetcallsbyCustIDBindingSource.Current Is Nothing Then
    Else
      'get value from datagrid
      CallID = CInt(CType(GetcallsbyCustIDBindingSource.Current, DataRowView)("CallID"))
      PaddedcallID = CType(GetcallsbyCustIDBindingSource.Current, DataRowView)("paddedCallID")
      frmMain.Open_call(CallID, False)
    End If
    HourGlass(False)

  End Sub
#End Region

#Region "Attachment Functions"
  ''' <summary>
  ''' Attachments are stored as file paths. The current row's path is opened with the program
  ''' associated with its file type, but only if the file still exists.
  ''' </summary>
  Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
    'open the file attached

    If AttachGrid.Rows.Count > 0 Then
      'open the attachment if valid
      HourGlass(True)
      If FileExists(AttachmentsBindingSource.Current.item("AttachName")) = True Then
        Process.Start(AttachmentsBindingSource.Current.item("AttachName"))
      Else
        MsgBox("Attachent does not exist. Please check and try again!", MsgBoxStyle.Exclamation, "No Attachment Found")
      End If
      HourGlass(False)
    End If

  End Sub
  Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
    'add a new link to the grid
    Dim myfile As New System.Windows.Forms.OpenFileDialog
    'set the filter
    myfile.Filter = "Any Files|*.*"
    myfile.Title = "Select any File"
    If myfile.ShowDialog() = Windows.Forms.DialogResult.OK Then
      If myfile.FileName <> "" Then
        ' The new attachment is inserted straight into the database with the chosen path and
        ' today's date, and the table is then refilled. The new row therefore appears without
        ' relying on the local table's pending changes.
        AttachmentsTableAdapter.Insert(myfile.FileName, 0, mvarCallID, 0, Date.Now.Date)
        AttachmentsTableAdapter.Update(DsCall.Attachments)
        AttachmentsTableAdapter.Fill(DsCall.Attachments, mvarCallID)
        AttachmentsBindingSource.MoveLast()
        ' Str puts a leading space in front of non-negative numbers and Trim removes it, so 3
        ' attachments give "Attachments(3)".
        AttachTab.TabText = "Attachments(" & Trim(Str(AttachmentsBindingSource.Count)) & ")"

      End If
    End If
  End Sub

#End Region

#Region "CustomFields"

  Private Sub cmdsavecustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    da.Update(DSCallsCustom.Tables(0))
  End Sub

#End Region

#Region "Close Call"

  ''' <summary>
  ''' Marks the call closed in the bound row (StatusID 0) with the current time and the current
  ''' user's group and analyst as closer. It then locks the form so that only the closure notes and
  ''' the save buttons stay usable until the call is saved.
  ''' </summary>
  Private Sub cmdCloseCall_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCloseCall.Click
    txtCloseDate.Text = Now()
    'get date to closure date field in data table
    CallBindingSource.Current.item("CallClosureDate") = Date.Now()

    cboStatus.Enabled = False
    cmdSaveCall.Enabled = True
    cmdSaveClose.Enabled = True
    txtCallClosureNotes.BackColor = Color.White
    txtCallClosureNotes.ReadOnly = False
    txtCallClosureNotes.Focus()

    CallBindingSource.Current.item("CallClosureGroupID") = frmMain.CurrentUser.GroupID
    CallBindingSource.Current.item("CallClosureAnalystID") = frmMain.CurrentUser.AnalystID

    'set the status to closed
    CallBindingSource.Current.item("StatusID") = 0

    'load the button changes
    Disable_Close()

  End Sub

  ''' <summary>
  ''' Walks the fixed control path Panel1 → pnlMainDetails → grpCallMain. Every sibling met along
  ''' the way is disabled, and inside grpCallMain everything except the closure notes and their
  ''' label is disabled. The toolbar and save buttons are then re-enabled explicitly, and actions
  ''' that would change or leave the call are turned off.
  ''' </summary>
  Private Sub Disable_Close()
    For Each ctrl As Windows.Forms.Control In Me.Controls
      If ctrl.Name = "Panel1" Then
        For Each ctrlchild As Windows.Forms.Control In ctrl.Controls
          If ctrlchild.Name = "pnlMainDetails" Then
            For Each ctrlsub As Windows.Forms.Control In ctrlchild.Controls
              If ctrlsub.Name = "grpCallMain" Then
                For Each ctrlgrp As Windows.Forms.Control In ctrlsub.Controls
                  If ctrlgrp.Name <> "txtCallClosureNotes" And ctrlgrp.Name <> "lblClosure" Then
                    ctrlgrp.Enabled = False
                  End If
                Next
              Else
                ctrlsub.Enabled = False
              End If
            Next
          Else
            ctrlchild.Enabled = False
          End If
        Next
      End If
    Next

    CallToolstrip.Enabled = True
    cmdSaveCall.Enabled = True
    cmdSaveClose.Enabled = True
    cmdCloseCall.Enabled = False
    mnuReassign.Enabled = False
    btnPrintPreview.Enabled = False
    cmdCustomer.Enabled = False
    cmdCancel.Enabled = False
    btnEditCall.Enabled = False

  End Sub
  ''' <summary>
  ''' Looks up the SLA hours for the chosen severity and the call's SLA ID and copies them into
  ''' txtHours. WriteValue pushes the value into the bound row at once. Any failure, such as a
  ''' non-numeric SLA ID or no matching hours row, is swallowed and leaves txtHours as it was.
  ''' </summary>
  Private Sub cboPriority_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPriority.SelectionChangeCommitted
    Try
      'get the sla hrs for the call
      Get_HoursTableAdapter.Fill(DsCall.Get_Hours, CInt(cboPriority.SelectedValue), CInt(txtSLA_ID.Text))
      txtHours.Text = GetHoursBindingSource.Current.item("Hours")
      txtHours.DataBindings("Text").WriteValue()
    Catch ex As Exception

    End Try

  End Sub
#End Region

#Region "SaveClose"

  Private Sub cmdSaveCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveCall.Click
    'save and carry on with calls
    SaveCallDetails()
    frmMain.DisplayText("Call " & CallID_lbl.Text & " Saved")
  End Sub

  Private Sub cmdSaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveClose.Click
    'Dispose the Form
    SaveCallDetails()
    frmMain.DisplayText("Call " & CallID_lbl.Text & " Saved")
    ' Closing runs ContCall_Closing. The save just made means there should be no changes left for
    ' it to ask about.
    Me.Close()
  End Sub

  Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
    'Dispose the Form
    Me.Close()
  End Sub
#End Region

#Region "Call Company Services"

  Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
    'delete the highlted line

    HourGlass(True)
    If AttachmentsBindingSource.Current Is Nothing Then
    Else
      ' The row is deleted in the database by ATTACHID and the table is then refilled from the
      ' database, not deleted from the local table.
      If MsgBox("Are you sure you want to delete the highlighted line?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Delete?") = MsgBoxResult.Yes Then
        AttachmentsTableAdapter.Delete(AttachmentsBindingSource.Current.item("ATTACHID"))
        AttachmentsTableAdapter.Fill(DsCall.Attachments, mvarCallID)
      End If
    End If
    HourGlass(False)

  End Sub

  Private Sub cmdCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCustomer.Click
    'open the customer associated with this call
    HourGlass(True)
    ' Val returns 0 for a label that does not start with a number, so the customer ID is never a
    ' conversion error.
    frmMain.Open_customer(CInt(Val(lblCustID.Text)), False)
    HourGlass(False)

  End Sub

#End Region

#Region "Print Preview Calls"

  Private Sub btnPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPreview.Click
    HourGlass(True)
    ' Str adds a leading space before non-negative numbers, so call 42 gives "CALLID= 42".
    Dim stParam As String = "CALLID=" & Str(mvarCallID)
    ' The report file is resolved two folders above the application's directory.
    frmMain.Open_ReportViewer(My.Application.Info.DirectoryPath & "\..\..\rptCallSingle.rpt", "", stParam)
    HourGlass(False)
  End Sub

#End Region

  ''' <summary>
  ''' Reopening sets the status to 1 and clears every closure field. The status filter hides status
  ''' 0 (closed) from the status list. The call is then saved and reloaded, Timer1 is started, and
  ''' the controls are shown again.
  ''' </summary>
  Private Sub cmdReopenCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReopenCall.Click
    'get reopen call id and access the call
    Dim intres As MsgBoxResult
    intres = MsgBox("Are you sure you want to reopen call?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Re-open?")
    If intres = 6 Then
      StatusBindingSource.Filter = "StatusID > 0"
      CallBindingSource.Current.item("StatusID") = 1
      'change the details in the call table
      CallBindingSource.Current.item("CallClosureGroupID") = DBNull.Value
      CallBindingSource.Current.item("CallClosureAnalystID") = DBNull.Value
      CallBindingSource.Current.item("CallClosureDate") = DBNull.Value
      CallBindingSource.Current.item("CallClosureNotes") = ""
      SaveCallDetails()
      GetCallTableAdapter.Fill(DsCall.GetCall, mvarCallID)
      Timer1.Enabled = True
      Show_controls(True)
    End If

  End Sub

  ''' <summary>
  ''' Overwrites the first cell of each row with its 1-based position whenever binding completes, so
  ''' three rows show "1", "2" and "3" regardless of the bound data.
  ''' </summary>
  Private Sub DataGrid_calls_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles DataGrid_calls.DataBindingComplete
    Dim row As Integer
    For row = 0 To DataGrid_calls.RowCount - 1 Step 1
      DataGrid_calls.Rows(row).Cells(0).Value = CStr(row + 1)
    Next row

  End Sub
End Class
