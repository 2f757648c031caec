' Tracks a logged call's elapsed time against its SLA hours, and edits the call's notes and links.
' A timer turns the log date into a running elapsed display and flips the SLA status, saving only
' when that status changes. The note buttons share the NewNote flag and a read-only/edit toggle:
' Add or Edit unlock the note box and lock the grid, and Update or Cancel lock it again. Link
' menus and buttons change the database through adapters and then refill the Links table for
' mvarCallID.
Partial Public Class ContCall
    Inherits TD.SandDock.UserTabbedDocument

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' txtElapsed briefly holds the raw minute count, which the next line reads back with Val.
        txtElapsed.Text = DateDiff(DateInterval.Minute, CDate(LogDate_txt.Text), Date.Now)

        ' Each part comes from one minute total: 1505 minutes gives Days 1, Hours 1 and Minutes 5,
        ' and each passes through z_right with width 2.
        txtElapsed.Text = z_right(TimeSpan.FromMinutes(Val(txtElapsed.Text)).Days, 2) & " Days " & z_right(TimeSpan.FromMinutes(Val(txtElapsed.Text)).Hours, 2) & ":" & z_right(TimeSpan.FromMinutes(Val(txtElapsed.Text)).Minutes, 2)
        Dim hourElapsed As Double = DateDiff(DateInterval.Minute, CDate(LogDate_txt.Text), Date.Now) / 60
        ' Elapsed hours come from elapsed minutes, so 10:59 to 11:01 counts as 2 minutes, not 1 hour.
        ' slaspare is the share of the allowed hours left: 6 of 8 gives 0.25, and 8 or more gives
        ' 0 or less, which counts as breached.
        Dim slaspare As Double = 1 - (hourElapsed / Val(txtHours.Text))
        ' The text checks mean SaveCallDetails runs only when the status changes, not on every
        ' tick, and is skipped while bNewCall is set.
        If slaspare <= 0 Then
            If Not txtSLABreached.Text = "SLA Breached" Then
                txtSLABreached.Text = "SLA Breached"
                If Not bNewCall Then
                    SaveCallDetails()
                End If
            End If
            ' The colour is set on every tick, whether or not the status changed.
            txtSLABreached.BackColor = RedColor
        Else
            If Not txtSLABreached.Text = "Within SLA" Then
                txtSLABreached.Text = "Within SLA"
                If Not bNewCall Then
                    SaveCallDetails()
                End If
            End If
            txtSLABreached.BackColor = LightGreenColor
        End If
    End Sub

    ''' <summary>
    ''' Relies on a current note row, set up by Add or Edit, which are the only handlers that enable
    ''' this button.
    ''' </summary>
    Private Sub btnUpdateNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateNote.Click
        modFunctions.HourGlass(True)
        CallNotesBindingSource.Current.item("NoteDescription") = txtNoteDescription.Text
        CallNotesBindingSource.Current.item("AmendAnalystID") = frmMain.CurrentUser.AnalystID
        CallNotesBindingSource.Current.item("AmendDate") = Now
        ' EndEdit commits the field changes to the DataTable row so that Update sends them to the
        ' database.
        CallNotesBindingSource.EndEdit()

        Me.GetCallNotesTableAdapter.Update(Me.DsCall.GetCallNotes)


        ' Returns the note box, buttons and grid to the locked state that Add and Edit left.
        Me.txtNoteDescription.ReadOnly = True
        Me.txtNoteDescription.BackColor = SystemColors.InactiveCaptionText
        btnEditnote.Enabled = True
        btnAddNote.Enabled = True
        btnCancelNote.Enabled = False
        btnUpdateNote.Enabled = False
        Me.DataGrid_calls.Enabled = True
        modFunctions.HourGlass(False)

    End Sub

    ''' <summary>
    ''' Without a current note there is nothing to edit, so the click does nothing.
    ''' </summary>
    Private Sub btnEditnote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditnote.Click
        If Not CallNotesBindingSource.Current Is Nothing Then
            Me.txtNoteDescription.ReadOnly = False
            Me.txtNoteDescription.BackColor = Color.White
            btnEditnote.Enabled = False
            btnAddNote.Enabled = False
            btnCancelNote.Enabled = True
            btnUpdateNote.Enabled = True
            ' The grid stays disabled until Update or Cancel enables it again.
            Me.DataGrid_calls.Enabled = False
            ' False tells Cancel to keep the row and only discard the edits.
            NewNote = False
            txtNoteDescription.Focus()
        End If
    End Sub
    Private Sub btnCancelNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelNote.Click
        If MsgBox("Are you sure you want to cancel note?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Cancel Note?") = MsgBoxResult.Yes Then
            ' A note from Add already exists in the database, so cancelling must delete that row
            ' and push the delete.
            If NewNote Then
                CallNotesBindingSource.Current.Delete()
                Me.GetCallNotesTableAdapter.Update(Me.DsCall.GetCallNotes)
            End If

            ' Refilling throws away unsaved text in the bound note box, leaving the stored notes.
            Me.GetCallNotesTableAdapter.Fill(Me.DsCall.GetCallNotes, mvarCallID)

            Me.txtNoteDescription.ReadOnly = True
            Me.txtNoteDescription.BackColor = SystemColors.InactiveCaptionText
            btnEditnote.Enabled = True
            btnAddNote.Enabled = True
            btnCancelNote.Enabled = False
            btnUpdateNote.Enabled = False
            Me.DataGrid_calls.Enabled = True
        End If
    End Sub
    Private Sub btnAddNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNote.Click
        modFunctions.HourGlass(True)
        ' The blank note goes straight into the database, with the current analyst as both creator
        ' and amender, so a refill is needed to see it.
        Me.GetCallNotesTableAdapter.Insert(mvarCallID, "", "", Now, frmMain.CurrentUser.AnalystID, frmMain.CurrentUser.AnalystName, frmMain.CurrentUser.AnalystID, frmMain.CurrentUser.AnalystName, "", "", 1, Now, Now, Now)
        Me.GetCallNotesTableAdapter.Fill(Me.DsCall.GetCallNotes, mvarCallID)


        ' Selects the last row, which is taken to be the note just inserted.
        CallNotesBindingSource.MoveLast()
        ' The tab caption shows the note count after the insert, for example "Call Notes(4)".
        CallNotesTab.TabText = "Call Notes(" & Trim(Str(CallNotesBindingSource.Count)) & ")"
        txtNoteDescription.Focus()

        Me.txtNoteDescription.ReadOnly = False
        Me.txtNoteDescription.BackColor = Color.White
        btnEditnote.Enabled = False
        btnAddNote.Enabled = False
        btnCancelNote.Enabled = True
        btnUpdateNote.Enabled = True
        Me.DataGrid_calls.Enabled = False
        ' True makes Cancel delete this placeholder note.
        NewNote = True
        modFunctions.HourGlass(False)

    End Sub


    Private Sub txtCallHeading_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCallHeading.GotFocus
        Me.txtCallHeading.SelectAll()
    End Sub

    Private Sub txtCallDescription_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCallDescription.GotFocus
        Me.txtCallDescription.SelectAll()
    End Sub

    Private Sub txtNoteDescription_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNoteDescription.GotFocus
        Me.txtNoteDescription.SelectAll()
    End Sub



    Private Sub btnEditCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditCall.Click
        Me.txtCallHeading.ReadOnly = False
        Me.txtCallHeading.Focus()
        Me.txtCallDescription.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Opens the linked item by its TYPE, using ID as the target's key; any other TYPE does
    ''' nothing.
    ''' </summary>
    Private Sub btnOpenLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenLink.Click
        modFunctions.HourGlass(True)
        If Not LinksBindingSource.Current Is Nothing Then
            Dim LinkID As Integer = LinksBindingSource.Current.item("ID")
            If LinksBindingSource.Current.item("TYPE") = "CALL" Then frmMain.Open_call(LinkID, False)
            If LinksBindingSource.Current.item("TYPE") = "CUST" Then frmMain.Open_customer(LinkID, False)
            If LinksBindingSource.Current.item("TYPE") = "KB" Then frmMain.Open_Kbase(LinkID, False)
        End If
        modFunctions.HourGlass(False)
    End Sub

    Private Sub mnuLinkCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLinkCall.Click
        ' The Links table is refilled after the modal dialog closes, whatever the result, so any
        ' link it added shows up.
        Dim frm As New frmAddLink(mvarCallID, 1, 1)
        frm.ShowDialog()
        Me.LinksTableAdapter.Fill(Me.DsCall.Links, mvarCallID)
    End Sub

    Private Sub mnuLinkCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLinkCustomer.Click
        Dim frm As New frmAddLink(mvarCallID, 2, 1)
        frm.ShowDialog()
        Me.LinksTableAdapter.Fill(Me.DsCall.Links, mvarCallID)
    End Sub

    Private Sub mnuLinkKB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLinkKB.Click
        Dim frm As New frmAddLink(mvarCallID, 3, 1)
        frm.ShowDialog()
        Me.LinksTableAdapter.Fill(Me.DsCall.Links, mvarCallID)
    End Sub

    Private Sub btnDeleteLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLink.Click
        modFunctions.HourGlass(True)
        If Not LinksBindingSource.Current Is Nothing Then
            ' Deletes by LINKID, the link record's own key, not by the linked item's ID.
            Me.LinksTableAdapter.Delete(LinksBindingSource.Current.item("LINKID"))
            Me.LinksTableAdapter.Fill(Me.DsCall.Links, mvarCallID)
        End If
        modFunctions.HourGlass(False)
    End Sub


    Private Sub cboIssueGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIssueGroup.SelectedIndexChanged
        ' While FirstOpened is True the issue choice is left alone; otherwise it resets to the
        ' first issue, or to none when the list is empty.
        If FirstOpened = False Then
            cboIssue.SelectedIndex = -1
            If cboIssue.Items.Count > 0 Then cboIssue.SelectedIndex = 0
        End If
    End Sub

End Class
