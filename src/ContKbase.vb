''' <summary>
''' A docked editor for one knowledge-base article that loads the article, its links and its
''' attachments into the KBase dataset, all filtered by the same KB_ID. The user can edit, save,
''' print, link and attach files from here. Only a new article starts with its heading and
''' description editable; an existing one needs btnEditKB first. Saves go through Update_Kbase with
''' values read from the text boxes. Link and attachment changes go straight through their table
''' adapters, and the table is then refilled so the grids show the database contents.
''' </summary>
Public Class ContKbase
    ''' <summary>
    ''' True until the first successful save. It decides whether the creator fields come from the
    ''' current user and whether Cancel deletes the article row.
    ''' </summary>
    Private bNew As Boolean
    Private KB_ID As Integer

    Sub New(ByVal KB_ID As Integer, Optional ByVal bNew As Boolean = False)

        ' Me. is needed because the parameters share the field names and would otherwise shadow
        ' them.
        Me.bNew = bNew
        Me.KB_ID = KB_ID
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        If bNew = False Then
            txtHeading.ReadOnly = True
            txtDescription.ReadOnly = True
        End If

    End Sub

    Private Sub ContKbase_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles Me.Closing
        ' Refreshes the main form's knowledge list so edits made here show there after closing.
        frmMain.RefreshKnowleadge()
    End Sub

    Private Sub ContKbase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The tab captions below count the rows these fills load. Str puts a leading space before
        ' positive numbers and Trim removes it, so 3 rows gives "Attachments(3)".
        KbaseTableAdapter.FillByKbaseID(Me.KBase._Kbase, KB_ID)
        LinksTableAdapter.Fill(Me.KBase.Links, KB_ID)
        AttachmentsTableAdapter.Fill(Me.KBase.Attachments, KB_ID)

        Me.AttachTab.TabText = "Attachments(" & Trim(Str(Me.AttachmentsBindingSource.Count)) & ")"
        Me.LinkTab.TabText = "Links(" & Trim(Str(Me.LinksBindingSource.Count)) & ")"

        Me.SandDockManager1.Renderer = New TD.SandDock.Rendering.Office2003Renderer

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        HourGlass(True)
        'End bindings
        Me.KbaseBindingSource.EndEdit()

        If bNew = True Then
            ' A new article is stamped with the current user and time as both creator and last
            ' modifier.
            KbaseTableAdapter.Update_Kbase(KB_ID, txtHeading.Text, txtDescription.Text, "", frmMain.CurrentUser.AnalystName, Now, frmMain.CurrentUser.AnalystName, Now)
            ' Later saves take the creator from txtcreatedby instead of overwriting it.
            bNew = False
        Else
            ' A missing current row means the fill in Load found no article for KB_ID, which this
            ' code treats as deleted elsewhere.
            If Not (Me.KbaseBindingSource.Current Is Nothing) Then
                ' CDate converts the displayed created date using the current culture, so the text
                ' must parse as a date.
                KbaseTableAdapter.Update_Kbase(KB_ID, txtHeading.Text, txtDescription.Text, "", txtcreatedby.Text, CDate(txtDateCreated.Text), frmMain.CurrentUser.AnalystName, Now)
            Else
                MsgBox("KB Article has been deleted. The program will now close this arctilce with out saving!", MsgBoxStyle.Exclamation, "KB Deleted")
                Me.Close()
                Exit Sub
            End If
        End If

        frmMain.DisplayText("KB Article " & txtKbaseID.Text & " Saved")
        HourGlass(False)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancelling a new article removes its row, identified by the KB_ID column of the bound
        ' row.
        If bNew = True Then KbaseTableAdapter.Delete_Kbase(KbaseBindingSource.Current("KB_ID"))
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        HourGlass(True)
        ' The report is filtered to the article whose ID is shown in txtKbaseID.
        frmMain.Open_ReportViewer(Application.StartupPath & "\Reports\rptKbaseSingle.rpt", "", "KB_ID=" & Trim(txtKbaseID.Text))
        HourGlass(False)
    End Sub

    Private Sub btnSaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveClose.Click


        HourGlass(True)

        'End bindings
        Me.KbaseBindingSource.EndEdit()

        ' Same save logic as btnSave, except the form closes afterwards, so bNew is not reset.
        If bNew = True Then
            KbaseTableAdapter.Update_Kbase(KB_ID, txtHeading.Text, txtDescription.Text, "", frmMain.CurrentUser.AnalystName, Now, frmMain.CurrentUser.AnalystName, Now)
        Else
            If Not (Me.KbaseBindingSource.Current Is Nothing) Then
                KbaseTableAdapter.Update_Kbase(KB_ID, txtHeading.Text, txtDescription.Text, "", txtcreatedby.Text, CDate(txtDateCreated.Text), frmMain.CurrentUser.AnalystName, Now)
            Else
                MsgBox("KB Article has been deleted. The program will now close this arctilce with out saving!", MsgBoxStyle.Exclamation, "KB Deleted")
                Me.Close()
                Exit Sub
            End If
        End If

        frmMain.DisplayText("KB Article " & txtKbaseID.Text & " Saved")
        HourGlass(False)
        Me.Close()
    End Sub

    Private Sub btnOpenLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenLink.Click
        Dim ID As Integer

        HourGlass(True)

        If Not (Me.LinksBindingSource.Current Is Nothing) Then

            ID = Me.LinksBindingSource.Current("ID")

            ' The TYPE column picks which form opens. Any value other than CALL, CUST or KB opens
            ' nothing.
            If Me.LinksBindingSource.Current("TYPE") = "CALL" Then
                frmMain.Open_call(ID, False)
            End If

            If Me.LinksBindingSource.Current("TYPE") = "CUST" Then
                frmMain.Open_customer(ID, False)
            End If

            If Me.LinksBindingSource.Current("TYPE") = "KB" Then
                frmMain.Open_Kbase(ID, False)
            End If

        End If

        HourGlass(False)

    End Sub

    Private Sub mnuLinkCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLinkCall.Click
        Dim NewFrm As frmAddLink
        ' The three link menus differ only in the second argument. The refill afterwards shows
        ' whatever link the dialog added.
        NewFrm = New frmAddLink(KB_ID, 1, 3)
        NewFrm.ShowDialog()
        LinksTableAdapter.Fill(KBase.Links, KB_ID)
    End Sub

    Private Sub mnuLinkCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLinkCustomer.Click
        Dim NewFrm As frmAddLink
        NewFrm = New frmAddLink(KB_ID, 2, 3)
        NewFrm.ShowDialog()
        LinksTableAdapter.Fill(KBase.Links, KB_ID)
    End Sub

    Private Sub mnuLinkKB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLinkKB.Click
        Dim NewFrm As frmAddLink
        NewFrm = New frmAddLink(KB_ID, 3, 3)
        NewFrm.ShowDialog()
        LinksTableAdapter.Fill(KBase.Links, KB_ID)
    End Sub

    Private Sub btnDeleteLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteLink.Click
        HourGlass(True)

        If Not (Me.LinksBindingSource.Current Is Nothing) Then
            ' Deletes by LINKID immediately, with no confirmation prompt, then reloads the links
            ' for this article.
            LinksTableAdapter.Delete(Me.LinksBindingSource.Current("LINKID"))
            LinksTableAdapter.Fill(KBase.Links, KB_ID)
        End If
        HourGlass(False)
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' Returns before the hourglass is set when there are no attachments to open.
        If Me.AttachmentsBindingSource.Count <= 0 Then Exit Sub
        HourGlass(True)
        ' AttachName holds the file path. Process.Start opens it with the program associated with
        ' its file type.
        If FileExists(Me.AttachmentsBindingSource.Current("AttachName")) = True Then
            System.Diagnostics.Process.Start(Me.AttachmentsBindingSource.Current("AttachName"))
        Else
            MsgBox("Attachent does not exist. Please check and try again!", MsgBoxStyle.Exclamation, "No Attachment Found")
        End If
        HourGlass(False)
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim ofd As New OpenFileDialog()
        Dim FileName As String

        ofd.Filter = "Any Files|*.*"
        ofd.Title = "Select any File"

        If ofd.ShowDialog() = DialogResult.OK Then
            FileName = ofd.FileName
            If FileName <> "" Then
                ' Insert writes the new attachment row directly to the database. Update then
                ' pushes any pending dataset changes.
                AttachmentsTableAdapter.Insert(ofd.FileName, 0, 0, KB_ID, Now.Date)
                AttachmentsTableAdapter.Update(Me.KBase.Attachments)
                ' The fill reloads the attachments so the new row appears. MoveLast selects the
                ' last loaded row, and the caption is recounted.
                AttachmentsTableAdapter.Fill(KBase.Attachments, KB_ID)
                AttachmentsBindingSource.MoveLast()
                Me.AttachTab.TabText = "Attachments(" & Trim(Str(Me.AttachmentsBindingSource.Count)) & ")"
            End If
        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        HourGlass(True)

        If Not (Me.AttachmentsBindingSource.Current Is Nothing) Then

            ' this is a validation message box that will aske the user if the are sure before deleting the data on the screen.

            If MsgBox("Are you sure you want to delete the highlighted line?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete?") = MsgBoxResult.Yes Then

                ' Deletes by ATTACHID after the user confirms, then reloads this article's
                ' attachments.
                AttachmentsTableAdapter.Delete(Me.AttachmentsBindingSource.Current("ATTACHID"))
                AttachmentsTableAdapter.Fill(KBase.Attachments, KB_ID)

            End If
        End If
        HourGlass(False)
    End Sub

    Private Sub btnEditKB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditKB.Click
        ' Unlocks the fields that the constructor made read-only for existing articles.
        txtHeading.ReadOnly = False
        txtDescription.ReadOnly = False
        txtHeading.Focus()
    End Sub
End Class
