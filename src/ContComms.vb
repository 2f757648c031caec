' Lets the user compose a rich-text message with angle-bracket placeholders, narrow a grid of
' customers by group and free-text search, and then either email every customer left in the grid
' or print the message as a letter. The constructor wraps the caller's Customers table in
' CustomersView, and the grid, the filter code, the preview and the send loop all work on that one
' view. Before each customer is merged, txtMessage is copied into txtMessage2 through the
' clipboard, and ReplacingText then fills the placeholders in txtMessage2 from that customer's
' row. Load must run first, because it fills the tables, creates the licence object and builds the
' group list. Mailmsg is reused for every recipient, and checkPrint carries the print position
' from one page to the next.
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports RichTextBoxPrintCtrl

Public Class ContComms


#Region " Printing "
    ''' <summary>
    ''' Character index in txtMessage where the next printed page starts; PrintPage moves it forward
    ''' and BeginPrint puts it back to 0 for every new print job.
    ''' </summary>
    Private checkPrint As Integer


    ''' <summary>
    ''' Runs once at the start of each print job; without this reset a second print would start
    ''' where the previous job ended and produce no pages.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        checkPrint = 0
    End Sub

    ''' <summary>
    ''' Prints txtMessage from checkPrint to its end and keeps the value Print returns; for example,
    ''' with 5000 characters and a first page that returns 2100, the second page starts at 2100, and
    ''' printing stops once the returned index reaches 5000.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Print the content of RichTextBox. Store the last character printed.
        checkPrint = txtMessage.Print(checkPrint, txtMessage.TextLength, e)

        ' Check for more pages
        If checkPrint < txtMessage.TextLength Then
            ' True makes PrintDocument1 raise PrintPage again, with checkPrint carrying the next
            ' start position.
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Group IDs in the same order as the items in cboCustGroup, so slot i matches combo item i;
    ''' slot 0 holds 0 to pair with the "All" entry.
    ''' </summary>
    Private intCustGroup() As Integer
    ''' <summary>
    ''' Holds the attachment built most recently in the send loop; a new one is created for every
    ''' file and every recipient.
    ''' </summary>
    Private Attachment As System.Net.Mail.Attachment
    Private CustomersView As DataView
    ''' <summary>
    ''' One message object is shared by the whole batch; the send loop overwrites Body, From and
    ''' Subject and clears To and Attachments after each customer.
    ''' </summary>
    Private Mailmsg As New MailMessage
    ''' <summary>
    ''' Created in Load and checked by ToolStripSend_Click to choose between licensed sending and
    ''' the 100-email cap.
    ''' </summary>
    Private licence As clsLicenceKey

    ''' <summary>
    ''' Takes the caller's dataset, so the fills, filters and row deletions in this form act on the
    ''' caller's DSCustomers rather than on a separate copy.
    ''' </summary>
    Public Sub New(ByVal Customers As DSCustomers)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.DSCustomers = Customers

        ' The view is built only after the assignment above, so it wraps the caller's Customers
        ' table; because the grid shows this view, the rows on screen are exactly the rows that
        ' preview and send go through.
        CustomersView = New DataView(Me.DSCustomers.Customers)
        CustomersDataGrid.DataSource = CustomersView
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ContComms_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Builds the licence checker from the configured connection string; ToolStripSend_Click
        ' relies on this object, so Load has to run before any send.
        licence = New clsLicenceKey(My.Settings.Database1ConnectionString, "")

        ' Refills the shared Customers table; CustomersView updates by itself because it is bound
        ' to that table.
        Me.CustomersTableAdapter.Fill(Me.DSCustomers.Customers)
        Me.CustGroupsTableAdapter.Fill(Me.DSCustomers.CustGroups)

        ' Starts with one slot (index 0) to match the "All" entry added next, which carries the
        ' value 0 that Construct_Filter treats as "no group".
        ReDim intCustGroup(0)
        cboCustGroup.Items.Add(New ValueDescriptionPair(0, "All"))

        For Each dr As DataRow In Me.DSCustomers.CustGroups.Rows
            ' Grows the array by one for each group row, keeping the earlier IDs; for groups 3 and
            ' 7 the array ends as {0,3,7} and the combo as All, group 3, group 7.
            ReDim Preserve intCustGroup(UBound(intCustGroup) + 1)
            intCustGroup(UBound(intCustGroup)) = CInt(dr.Item("GroupID"))
            cboCustGroup.Items.Add(New ValueDescriptionPair(dr.Item("GroupID"), CType(dr.Item("GroupName"), String)))
        Next
        ' Setting the index raises SelectedIndexChanged, which runs FilterCallList, so the grid,
        ' the All button and the count label are set here for the first time.
        cboCustGroup.SelectedIndex = 0
        CustomersDataGrid.MultiSelect = True

        Dim objfont As New System.Drawing.Text.InstalledFontCollection
        Dim ffamily As FontFamily

        ToolStripFont.Items.Clear()

        ' Lists every installed font family by name; choosing one raises SelectedIndexChanged and
        ' applies it through ShowNewFont.
        For Each ffamily In objfont.Families
            ToolStripFont.Items.Add(ffamily.Name)
        Next
        ' If assigning "Arial" raises an exception, the first installed family is selected
        ' instead.
        Try
            ToolStripFont.SelectedItem = "Arial"
        Catch ex As Exception
            ToolStripFont.SelectedIndex = 0
        End Try

        ' Choosing the first size also raises SelectedIndexChanged, so ShowNewFont applies the
        ' starting face and size to txtMessage.
        ToolStripFontSize.SelectedIndex = 0

        ' Fills the sender address from the reply-to setting held in frmMain.mvarEmail; the send
        ' loop reads whatever txtFrom contains when Send is clicked.
        txtFrom.Text = frmMain.mvarEmail.ReplyTo

    End Sub

    Private Sub cboCustGroup_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCustGroup.SelectedIndexChanged
        FilterCallList()
    End Sub

    ''' <summary>
    ''' Builds the RowFilter that FilterCallList applies. With search text, it joins one clause per
    ''' eligible column with "or" and adds the group clause after the closing parenthesis, for
    ''' example "(CustomerName Like '*…*' or Phone Like '*…*') and GroupID =2". Along the way it
    ''' applies each column's clause to CustomersView on its own to count matches and adds a
    ''' Selected_results button per matching column. That leaves the view on the last single-column
    ''' filter, which the caller then replaces.
    ''' </summary>
    Private Function Construct_Filter()
        Dim Colname As String
        Dim coltype As String
        Dim strGroup As String = ""
        Dim strGroup2 As String = ""
        Dim strRowFilter As String

        ' With no group selected, strGroup stays empty.
        If cboCustGroup.SelectedIndex <> -1 Then
            strGroup = CType(cboCustGroup.SelectedItem, ValueDescriptionPair).Value
        End If

        If Filter_txt.Text <> "" Then

            ' Index 0 is "All", so no group clause is added for it.
            If Not cboCustGroup.SelectedIndex = 0 Then
                strGroup2 = " and GroupID =" & strGroup
            End If
            strRowFilter = ""

            ' Removes the column buttons from the previous search before new ones are added.
            Clear_Command_buttons()
            For Each col As DataColumn In Me.DSCustomers.Customers.Columns
                Colname = col.ColumnName.ToString
                coltype = col.DataType.Name
                'Filter on a line by line basis to list the filter results
                If Not coltype = "DateTime" Then
                    ' Numeric search text is matched by equality against Int32 and Decimal columns
                    ' and by Like against the rest. Non-numeric text goes only to the non-numeric
                    ' columns, because "=abc" is not a valid comparison there. DateTime columns
                    ' are never searched.
                    If IsNumeric(Filter_txt.Text) Then
                        If coltype = "Int32" Or coltype = "Decimal" Or coltype = "DateTime" Then
                            If Not strRowFilter = "" Then
                                strRowFilter = strRowFilter & " or "
                            Else
                                ' The first clause opens the parenthesis, so that the group clause
                                ' added at the end limits the whole "or" chain rather than only
                                ' its last clause.
                                strRowFilter = "("
                            End If
                            strRowFilter = strRowFilter & Colname & " =" & NumericFilterText(Filter_txt.Text)
                            ' Applies this column's clause alone to count its matches; the count
                            ' goes on the button label, for example "Phone ( 3)", since Str puts a
                            ' leading space before positive numbers.
                            CustomersView.RowFilter = Colname & " =" & NumericFilterText(Filter_txt.Text) & strGroup2
                            Dim rows As Int32 = CustomersView.Count
                            If rows > 0 Then
                                Selected_results.Items.Add(Colname & " (" & Str(rows) & ")")
                                ' The button's Name holds the column name so that
                                ' Selected_results_ItemClicked can find the column again.
                                Selected_results.Items(Selected_results.Items.Count - 1).Name = Colname
                            End If
                        Else
                            If Not strRowFilter = "" Then
                                strRowFilter = strRowFilter & " or "
                            Else
                                strRowFilter = "("
                            End If
                            strRowFilter = strRowFilter & Colname & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'"
                            CustomersView.RowFilter = Colname & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'" & strGroup2
                            Dim rows As Int32 = CustomersView.Count
                            If rows > 0 Then
                                Selected_results.Items.Add(Colname & " (" & Str(rows) & ")")
                                Selected_results.Items(Selected_results.Items.Count - 1).Name = Colname
                            End If
                        End If
                    Else 'not numericstring
                        If Not coltype = "Int32" And Not coltype = "Decimal" And Not coltype = "DateTime" Then
                            If Not strRowFilter = "" Then
                                strRowFilter = strRowFilter & " or "
                            Else
                                strRowFilter = "("
                            End If
                            strRowFilter = strRowFilter & Colname & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'"
                            CustomersView.RowFilter = Colname & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'" & strGroup2
                            Dim rows As Int32 = CustomersView.Count
                            If rows > 0 Then
                                Selected_results.Items.Add(Colname & " (" & Str(rows) & ")")
                                Selected_results.Items(Selected_results.Items.Count - 1).Name = Colname
                            End If
                        End If
                    End If
                End If
            Next
            ' Closes the "or" chain and then adds the group restriction, so a row must match the
            ' search in some column and also belong to the selected group.
            strRowFilter = strRowFilter & ")" & strGroup2
        Else
            ' Without search text only the group clause is left, and "All" (value 0) gives an
            ' empty filter that shows every customer.
            If strGroup <> 0 Then
                strRowFilter = "GroupID=" & strGroup
            Else
                strRowFilter = ""
            End If
            ' No search means there are no per-column results, so the column buttons are hidden.
            Selected_results.Visible = False
        End If
        Construct_Filter = strRowFilter
    End Function

#Region "Clear comand buttons"
    ''' <summary>
    ''' Disposing a ToolStrip item removes it from the strip, so the next item moves down to index
    ''' 1. The loop count is fixed when the loop starts, at Count-1; with 4 items it disposes three
    ''' times and leaves only item 0, the All button.
    ''' </summary>
    Private Sub Clear_Command_buttons()
        'Clear and leave ALL button
        For i = 1 To Selected_results.Items.Count - 1 Step 1
            Selected_results.Items(1).Dispose()
        Next
    End Sub
#End Region

    ''' <summary>
    ''' Asterisks would act as wildcards inside the '*text*' Like patterns built by
    ''' Construct_Filter, so a typed asterisk is replaced here.
    ''' </summary>
    Private Sub Filter_txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Filter_txt.KeyPress
        If e.KeyChar = "*" Then
            e.KeyChar = ""
        End If

        ' The filter runs only when Enter (character 13) is pressed, not on every keystroke.
        If Asc(e.KeyChar) = "13" Then

            HourGlass(True)
            FilterCallList()
            HourGlass(False)
        End If
    End Sub

    ''' <summary>
    ''' Applies the combined filter from Construct_Filter and refreshes the All button and the count
    ''' label; the column buttons stay visible only while there is search text.
    ''' </summary>
    Private Sub FilterCallList()

        CustomersView.RowFilter = Construct_Filter()

        ' Shows the match count across all columns, for example "All ( 12)", so the user can
        ' return to it after narrowing to a single column.
        All_cmd.Text = "All (" & Str(CustomersView.Count) & ")"
        If Filter_txt.Text = "" Then
            Selected_results.Visible = False
        Else
            If Selected_results.Visible = False Then
                Selected_results.Visible = True
            End If
        End If
        Count_lbl.Text = CustomersView.Count & " customers"

    End Sub

    ''' <summary>
    ''' Clearing the box refilters at once without Enter, going back to the group-only view.
    ''' </summary>
    Private Sub Filter_txt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Filter_txt.KeyUp
        If Filter_txt.Text = "" Then
            HourGlass(True)
            FilterCallList()
            HourGlass(False)
        End If
    End Sub


    ''' <summary>
    ''' Reapplies the combined all-column filter after a column button has narrowed the view.
    ''' </summary>
    Private Sub All_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All_cmd.Click
        HourGlass(True)
        FilterCallList()
        HourGlass(False)
    End Sub

    ''' <summary>
    ''' Narrows the view to the clicked column by rebuilding the same single-column clause that
    ''' Construct_Filter used to count it. The column is found through the item's Name; if no column
    ''' matches, RowFilter is left as it was and only the count label is refreshed.
    ''' </summary>
    Private Sub Selected_results_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Selected_results.ItemClicked
        HourGlass(True)
        Dim SelectedCol As String
        Dim Colname As String
        Dim coltype As String
        Dim strGroup2 As String = ""
        Dim strGroup As String = CType(cboCustGroup.SelectedItem, ValueDescriptionPair).Value
        If Not cboCustGroup.SelectedIndex = 0 Then
            strGroup2 = " and GroupID =" & strGroup
        End If

        SelectedCol = e.ClickedItem.Name

        For Each col As DataColumn In Me.DSCustomers.Customers.Columns
            Colname = col.ColumnName.ToString
            coltype = col.DataType.Name
            'Filter on a line by line basis to list the filter results
            If SelectedCol = Colname Then
                If Not coltype = "DateTime" Then
                    If IsNumeric(Filter_txt.Text) Then
                        If coltype = "Int32" Or coltype = "Decimal" Or coltype = "DateTime" Then
                            CustomersView.RowFilter = Colname & " =" & NumericFilterText(Filter_txt.Text) & strGroup2
                        Else
                            CustomersView.RowFilter = Colname & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'" & strGroup2
                        End If
                    Else
                        If Not coltype = "Int32" And Not coltype = "Decimal" And Not coltype = "DateTime" Then
                            CustomersView.RowFilter = Colname & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'" & strGroup2
                        End If
                    End If
                End If
            End If
        Next
        Count_lbl.Text = CustomersView.Count & " customers"
        HourGlass(False)
    End Sub

    Private Sub btnRunFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunFilter.Click
        HourGlass(True)
        FilterCallList()
        HourGlass(False)
    End Sub


    Private Sub ToolStripAddAttach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAddAttach.Click

        ' Only files that exist can be chosen, so a path can still fail when it is attached at
        ' send time only if the file is removed after being picked.
        OFD.CheckFileExists = True
        OFD.Title = "Select file(s) to attach"
        ' Cancel keeps the dialog's earlier FileNames, so nothing is added then.
        If OFD.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' Adds every selected path; a path that is already listed is added again and will be
        ' attached twice.
        For i = 0 To UBound(OFD.FileNames)
            lstAttachment.Items.Add(OFD.FileNames(i))
        Next

    End Sub

    ''' <summary>
    ''' Removes only the highlighted path, and does nothing when no path is selected.
    ''' </summary>
    Private Sub ToolStripRemoveAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripRemoveAttachment.Click
        If lstAttachment.SelectedIndex > -1 Then
            lstAttachment.Items.RemoveAt(lstAttachment.SelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Checks run in this order: an SMTP host must be set, the licence or the history cap must
    ''' allow sending, and the user must confirm. Then each row of CustomersView is merged into
    ''' txtMessage2, sent and logged. A failure for one customer is counted and noted without
    ''' stopping the batch, and at the end a failure file and a summary are shown.
    ''' </summary>
    Private Sub ToolStripSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSend.Click
        Dim intTotal As Integer = 0
        Dim intFailed As Integer = 0
        Dim strFailed As String = ""
        Dim strName As String = ""
        Dim strPaddedCustID As String = ""
        Dim strEmailAddress As String = ""

        'Check SMTP Settings
        If frmMain.mvarEmail.SMTPOutgoing = "" Then
            MsgBox("Your SMTP settings are not set. Go to Options to set these up!", MsgBoxStyle.Exclamation, "SMTP settings not found")
            Exit Sub
        End If

        'Check Licence
        If licence.ValidateLicence() = False Then
            'Check if email count is >= 100
            Me.EmailHistoryTableAdapter.Fill(Me.DSEmails.EmailHistory)
            ' Without a valid licence, 100 or more history rows block all sending. The count is
            ' checked once before the loop, so a batch started below the limit is sent in full.
            If Me.DSEmails.EmailHistory.Rows.Count >= 100 Then
                MsgBox("You are currently using JalroBex Lite, which is limited to 100 emails, Select Buy Now from the menu to upgrade to JalroBex Pro.")
                Exit Sub
            End If
        End If

        Dim i As Integer
        HourGlass(True)
        If MsgBox("Are you sure you wish to send emails to all customers in the list below", MsgBoxStyle.YesNo, "Send Emails?") = MsgBoxResult.Yes Then

            ' Copy and paste carry the rich text into txtMessage2 through the system clipboard,
            ' which replaces whatever the user had on the clipboard.
            txtMessage.SelectAll()
            txtMessage.Copy()
            txtMessage2.Text = ""
            txtMessage2.Select(txtMessage2.TextLength, 1)
            txtMessage2.Paste()

            Try
                ' One client serves the whole batch; the port and credentials below are set again
                ' on each pass from the same settings.
                Dim SmtpSendEmail As New System.Net.Mail.SmtpClient
                SmtpSendEmail.Host = frmMain.mvarEmail.SMTPOutgoing

                Dim txtAttachment As String
                Dim Cred As System.Net.NetworkCredential

                For i = 0 To CustomersView.Count - 1

                    Try

                        ' reset message 2 text
                        txtMessage.SelectAll()
                        ' This has to be repeated for every customer, because ReplacingText
                        ' overwrites the placeholders in txtMessage2 and the previous customer's
                        ' values would otherwise remain.
                        txtMessage.Copy()
                        txtMessage2.Text = ""
                        txtMessage2.Select(txtMessage2.TextLength, 1)
                        txtMessage2.Paste()


                        ' Whether CustID is null decides the branch, but the value put into the
                        ' text is paddedCustID; the ID, name and address kept in locals are used
                        ' only for the failure report.
                        If Not IsDBNull(CustomersView(i)("CustID")) Then
                            ReplacingText("<Customer ID>", CustomersView(i)("paddedCustID"))
                            strPaddedCustID = CustomersView(i)("paddedCustID")
                        Else
                            ReplacingText("<Customer ID>", "")
                            strPaddedCustID = ""
                        End If

                        If Not IsDBNull(CustomersView(i)("CustomerName")) Then
                            ReplacingText("<Customer Name>", CustomersView(i)("CustomerName"))
                            strName = CustomersView(i)("CustomerName")
                        Else
                            ReplacingText("<Customer Name>", "")
                            strName = ""
                        End If

                        If Not IsDBNull(CustomersView(i)("Phone")) Then
                            ReplacingText("<Phone>", CustomersView(i)("Phone"))
                        Else
                            ReplacingText("<Phone>", "")
                        End If

                        ' A customer without an email gets an empty strEmailAddress, and adding
                        ' the null Email to the recipients then raises an exception, so that row
                        ' is counted as failed.
                        If Not IsDBNull(CustomersView(i)("Email")) Then
                            ReplacingText("<Email>", CustomersView(i)("Email"))
                            strEmailAddress = CustomersView(i)("Email")
                        Else
                            ReplacingText("<Email>", "")
                            strEmailAddress = ""
                        End If

                        If Not IsDBNull(CustomersView(i)("Address1")) Then
                            ReplacingText("<Address1>", CustomersView(i)("Address1"))
                        Else
                            ReplacingText("<Address1>", "")
                        End If

                        If Not IsDBNull(CustomersView(i)("Address2")) Then
                            ReplacingText("<Address2>", CustomersView(i)("Address2"))
                        Else
                            ReplacingText("<Address2>", "")
                        End If

                        If Not IsDBNull(CustomersView(i)("Address3")) Then
                            ReplacingText("<Address3>", CustomersView(i)("Address3"))
                        Else
                            ReplacingText("<Address3>", "")
                        End If

                        If Not IsDBNull(CustomersView(i)("Address4")) Then
                            ReplacingText("<Address4>", CustomersView(i)("Address4"))
                        Else
                            ReplacingText("<Address4>", "")
                        End If

                        If Not IsDBNull(CustomersView(i)("Address5")) Then
                            ReplacingText("<Address5>", CustomersView(i)("Address5"))
                        Else
                            ReplacingText("<Address5>", "")
                        End If

                        ' Body takes the plain Text of the merged box, so the email carries none
                        ' of the formatting that was copied in.
                        Mailmsg.Body = txtMessage2.Text
                        ' The sender address is parsed on every pass; if txtFrom is not a valid
                        ' address, each customer fails on its own in the inner Catch.
                        Mailmsg.From = New System.Net.Mail.MailAddress(txtFrom.Text)
                        Mailmsg.To.Add(CustomersView(i)("Email"))
                        Mailmsg.Subject = txtSubject.Text
                        ' Collects the attachment paths joined by commas, for example
                        ' "a.pdf,b.doc," with a trailing comma, for the history record.
                        txtAttachment = ""

                        For i2 = 0 To lstAttachment.Items.Count - 1
                            ' Each file is opened again for every recipient; a file that cannot be
                            ' read raises an exception, and that customer is counted as failed.
                            Attachment = New System.Net.Mail.Attachment(lstAttachment.Items(i2))
                            txtAttachment = txtAttachment & lstAttachment.Items(i2).ToString & ","
                            Mailmsg.Attachments.Add(Attachment)
                        Next

                        ' An empty port setting falls back to 25; a port value that is not numeric
                        ' makes CInt throw, so the customer fails.
                        If frmMain.mvarEmail.Port = "" Then
                            SmtpSendEmail.Port = 25
                        Else
                            SmtpSendEmail.Port = CInt(frmMain.mvarEmail.Port)
                        End If

                        ' Credentials are set only when the setting asks for them; otherwise the
                        ' client keeps its existing credential settings.
                        If frmMain.mvarEmail.UseCred = True Then
                            Cred = New System.Net.NetworkCredential
                            Cred.UserName = frmMain.mvarEmail.Username
                            Cred.Password = frmMain.mvarEmail.Password

                            SmtpSendEmail.UseDefaultCredentials = True
                            SmtpSendEmail.Credentials = Cred

                        End If

                        SmtpSendEmail.Send(Mailmsg)
                        ' A history row is written only after Send returns, so failed emails are
                        ' never logged, and only sent emails count toward the 100-email cap.
                        Me.EmailHistoryTableAdapter.Insert(Now(), CustomersView(i)("paddedCustID"), CustomersView(i)("email"), txtFrom.Text, txtSubject.Text, txtMessage2.Text, txtAttachment)
                        intTotal = intTotal + 1

                    Catch ex As Exception
                        intFailed = intFailed + 1
                        strFailed = strFailed & strPaddedCustID & "," & strName & "," & strEmailAddress & ",Error messgage: " & ex.Message & vbNewLine
                    End Try

                    ' Runs after success and after failure alike; because Mailmsg is shared,
                    ' skipping this would send each later email to every earlier recipient with
                    ' every earlier attachment.
                    Mailmsg.To.Clear()
                    Mailmsg.Attachments.Clear()
                Next
            Catch ex As Exception
                ' Catches errors raised outside the per-customer Try; the loop stops there, but
                ' the failure report below still runs.
                MsgBox(ex.Message)
                HourGlass(False)
            End Try

            If intFailed > 0 Then
                ' The report file sits at the root of the current drive. It is deleted first, so
                ' the appending write below starts a fresh file holding only this batch's
                ' failures.
                If My.Computer.FileSystem.FileExists("\EmailsFailed.txt") Then
                    My.Computer.FileSystem.DeleteFile("\EmailsFailed.txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                End If
                My.Computer.FileSystem.WriteAllText("\EmailsFailed.txt", strFailed, True)
                If MsgBox("There were " & Str(intFailed) & " email(s), that were not sent. Do you wish to view these emails?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, "Emails Failed") = MsgBoxResult.Yes Then
                    ' Opens the report in whatever program is associated with .txt files.
                    System.Diagnostics.Process.Start("\EmailsFailed.txt")
                End If

                MsgBox(Trim(Str(intTotal)) & " email(s) sent successfully", MsgBoxStyle.Information, "Emails Sent")
            Else
                MsgBox(Trim(Str(intTotal)) & " email(s) sent successfully", MsgBoxStyle.Information, "Emails Sent")
            End If

        End If
        HourGlass(False)

    End Sub

    ''' <summary>
    ''' Deletes the selected grid rows one at a time. Each deleted row leaves CustomersView and the
    ''' selection, so index 0 always points to a selected row that is still there, and the loop
    ''' stops after the last one. Nothing in this file saves the deletions: the rows are only marked
    ''' deleted in the shared table, which takes them off the send list.
    ''' </summary>
    Private Sub ToolStripRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripRemove.Click
        Do
            If CustomersDataGrid.SelectedRows.Count > 0 Then
                If CustomersDataGrid.SelectedRows.Count > 1 Then
                    CustomersDataGrid.SelectedRows(0).DataBoundItem.Delete()
                Else
                    CustomersDataGrid.SelectedRows(0).DataBoundItem.Delete()
                    Count_lbl.Text = CustomersView.Count & " customers"
                    Exit Do
                End If
            Else
                Count_lbl.Text = CustomersView.Count & " customers"
                Exit Do
            End If
        Loop
        Count_lbl.Text = CustomersView.Count & " customers"

    End Sub

    ''' <summary>
    ''' Toggles bold on the selection and keeps its italic and underline. The new font is built from
    ''' txtMessage.Font, not from the selection's font, so the selection also takes on the control's
    ''' base face and size; 14pt Courier text in a 10pt Arial box becomes 10pt Arial bold.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Check if the current font unbold. 
        ' if so, make it bold, otherwise, make it unbold.
        Dim BoldFont As System.Drawing.Font
        Dim NewFontStyle As FontStyle

        ' A selection of mixed fonts has no SelectionFont: it takes the control's font first.
        If txtMessage.SelectionFont Is Nothing Then txtMessage.SelectionFont = txtMessage.Font
        If txtMessage.SelectionFont.Bold Then
            NewFontStyle = FontStyle.Regular
        Else
            NewFontStyle = FontStyle.Bold
        End If

        ' Check the underline and italic tag
        If txtMessage.SelectionFont.Italic Then
            NewFontStyle = NewFontStyle Or FontStyle.Italic
        End If

        If txtMessage.SelectionFont.Underline Then
            NewFontStyle = NewFontStyle Or FontStyle.Underline
        End If

        BoldFont = New Font(txtMessage.Font, NewFontStyle)
        txtMessage.SelectionFont = BoldFont
    End Sub

    ''' <summary>
    ''' Toggles italic in the same way as the bold button: bold and underline are kept, and face and
    ''' size are reset to the control's base font.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim ItalicFont As System.Drawing.Font
        Dim NewFontStyle As FontStyle

        ' A selection of mixed fonts has no SelectionFont: it takes the control's font first.
        If txtMessage.SelectionFont Is Nothing Then txtMessage.SelectionFont = txtMessage.Font
        If txtMessage.SelectionFont.Italic Then
            NewFontStyle = FontStyle.Regular
        Else
            NewFontStyle = FontStyle.Italic
        End If

        If txtMessage.SelectionFont.Bold Then
            NewFontStyle = NewFontStyle Or FontStyle.Bold
        End If

        If txtMessage.SelectionFont.Underline Then
            NewFontStyle = NewFontStyle Or FontStyle.Underline
        End If

        ItalicFont = New Font(txtMessage.Font, NewFontStyle)
        txtMessage.SelectionFont = ItalicFont
    End Sub

    ''' <summary>
    ''' Toggles underline and keeps bold and italic; it too rebuilds from the control's base face
    ''' and size.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim UnderlineFont As System.Drawing.Font
        Dim NewFontStyle As FontStyle

        ' A selection of mixed fonts has no SelectionFont: it takes the control's font first.
        If txtMessage.SelectionFont Is Nothing Then txtMessage.SelectionFont = txtMessage.Font
        If txtMessage.SelectionFont.Underline Then
            NewFontStyle = FontStyle.Regular
        Else
            NewFontStyle = FontStyle.Underline
        End If

        If txtMessage.SelectionFont.Bold Then
            NewFontStyle = NewFontStyle Or FontStyle.Bold
        End If

        If txtMessage.SelectionFont.Italic Then
            NewFontStyle = NewFontStyle Or FontStyle.Italic
        End If

        UnderlineFont = New Font(txtMessage.Font, NewFontStyle)
        txtMessage.SelectionFont = UnderlineFont

    End Sub

    Private Sub ToolStripRightAllign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripRightAllign.Click
        txtMessage.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    Private Sub ToolStripLeftAllign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLeftAllign.Click
        txtMessage.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub ToolStripCentreAllign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripCentreAllign.Click
        txtMessage.SelectionAlignment = HorizontalAlignment.Center
    End Sub


    Private Sub ToolStripFontSize_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripFontSize.SelectedIndexChanged
        ShowNewFont()
    End Sub

    ''' <summary>
    ''' Builds a new font from the size and face boxes and applies it to the selection. The style is
    ''' always Regular, so choosing a size or face also clears bold, italic and underline on the
    ''' selected text.
    ''' </summary>
    Private Sub ShowNewFont()
        Dim NewFontStyle As FontStyle
        Dim NewFontFace As String
        Dim NewFontSize As Single

        NewFontStyle = FontStyle.Regular
        NewFontSize = 8

        Try
            ' Text such as "12" gives 12; empty or non-numeric text makes Parse throw, and the
            ' size stays at 8.
            NewFontSize = Single.Parse(ToolStripFontSize.Text)
        Catch ex As Exception
            ' Set to default font
        End Try

        NewFontFace = "Times New Roman"
        If Not ToolStripFont.SelectedItem Is Nothing Then
            NewFontFace = ToolStripFont.SelectedItem.ToString
        End If

        ' Create font with new properties
        Try
            ' If the font cannot be created, the exception is swallowed and the selection keeps
            ' its current font.
            Dim NewFont As New Font(NewFontFace, NewFontSize, NewFontStyle)
            txtMessage.SelectionFont = NewFont
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ToolStripFont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFont.SelectedIndexChanged
        ShowNewFont()
    End Sub

    Private Sub btnPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageSetup.Click
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub btnPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPreview.Click
        ' Sizes the preview window to the whole primary screen every time it opens.
        PrintPreviewDialog1.Height = Screen.PrimaryScreen.Bounds.Height
        PrintPreviewDialog1.Width = Screen.PrimaryScreen.Bounds.Width

        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Prints only after the dialog is confirmed; Print then raises BeginPrint and PrintPage
        ' above.
        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub CustomerIDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerIDToolStripMenuItem.Click
        ' Inserts the placeholder in place of any selection, then puts the caret just after it; 13
        ' is the length of "<Customer ID>", so a caret at 20 ends at 33.
        Dim rtbPosition As Integer = txtMessage.SelectionStart
        txtMessage.SelectedText = "<Customer ID>"
        txtMessage.SelectionStart = rtbPosition + 13

    End Sub

    ''' <summary>
    ''' Letter mode turns off the email tools, turns on printing, hides the sender, subject and
    ''' attachment fields, and moves the toolbar and editor up into the space they leave.
    ''' </summary>
    Private Sub ToolStripLetter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripLetter.Click
        ToolStripRemoveAttachment.Enabled = False
        ToolStripAddAttach.Enabled = False
        ToolStripSend.Enabled = False
        btnPageSetup.Enabled = True
        btnPrintPreview.Enabled = True
        btnPrint.Enabled = True

        ToolStrip3.Top = 18
        txtMessage.Top = 47
        Label7.Top = 47

        Label2.Visible = False
        txtFrom.Visible = False
        lstAttachment.Visible = False
        txtSubject.Visible = False
        Label6.Visible = False
        Label5.Visible = False

        ToolStripEmail.Checked = False
    End Sub


    ''' <summary>
    ''' Email mode reverses letter mode and puts the toolbar and editor back below the sender,
    ''' subject and attachment fields.
    ''' </summary>
    Private Sub ToolStripEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripEmail.Click
        ToolStripRemoveAttachment.Enabled = True
        ToolStripAddAttach.Enabled = True
        ToolStripSend.Enabled = True
        btnPageSetup.Enabled = False
        btnPrintPreview.Enabled = False
        btnPrint.Enabled = False

        ToolStrip3.Top = 135
        txtMessage.Top = 171
        Label7.Top = 171

        Label2.Visible = True
        txtFrom.Visible = True
        lstAttachment.Visible = True
        txtSubject.Visible = True
        Label6.Visible = True
        Label5.Visible = True

        ToolStripLetter.Checked = False
    End Sub


    ''' <summary>
    ''' Find selects the next match in txtMessage2, and assigning SelectedText overwrites that
    ''' selection. The loop runs until Find returns -1, so "Dear &lt;Customer Name&gt; …
    ''' &lt;Customer Name&gt;" takes two replacements and then a third Find that finds nothing.
    ''' </summary>
    Private Sub ReplacingText(ByVal FindText As String, ByVal ReplaceText As String)
        ' Replace all occurrences of FindText with ReplaceText
        Do
            ' FindChar = -1 if the value FindText could not be found
            Dim FindChar As Integer = txtMessage2.Find(FindText)

            ' Exit loop if the expression could not be found
            If FindChar = -1 Then Exit Do

            ' Replace the current occurrence
            txtMessage2.SelectedText = ReplaceText
        Loop

    End Sub

    Private Sub CustomerNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerNameToolStripMenuItem.Click
        Dim rtbPosition As Integer = txtMessage.SelectionStart

        txtMessage.SelectedText = "<Customer Name>"
        ' Len keeps the caret offset equal to the inserted placeholder, so the caret lands right
        ' after it.
        txtMessage.SelectionStart = rtbPosition + Len("<Customer Name>")

    End Sub
    Private Sub ContactToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rtbPosition As Integer = txtMessage.SelectionStart

        txtMessage.SelectedText = "<Manager>"
        txtMessage.SelectionStart = rtbPosition + Len("<Manager>")

    End Sub

    Private Sub PhoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhoneToolStripMenuItem.Click
        Dim rtbPosition As Integer = txtMessage.SelectionStart

        txtMessage.SelectedText = "<Phone>"
        txtMessage.SelectionStart = rtbPosition + Len("<Phone>")
    End Sub

    Private Sub EmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailToolStripMenuItem.Click
        Dim rtbPosition As Integer = txtMessage.SelectionStart

        txtMessage.SelectedText = "<Email>"
        txtMessage.SelectionStart = rtbPosition + Len("<Email>")

    End Sub

    Private Sub Address1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address1ToolStripMenuItem.Click
        Dim rtbPosition As Integer = txtMessage.SelectionStart

        txtMessage.SelectedText = "<Address1>"
        txtMessage.SelectionStart = rtbPosition + Len("<Address1>")
    End Sub

    Private Sub Address2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address2ToolStripMenuItem.Click
        Dim rtbPosition As Integer = txtMessage.SelectionStart

        txtMessage.SelectedText = "<Address2>"
        txtMessage.SelectionStart = rtbPosition + Len("<Address2>")

    End Sub

    Private Sub Address3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address3ToolStripMenuItem.Click
        Dim rtbPosition As Integer = txtMessage.SelectionStart

        txtMessage.SelectedText = "<Address3>"
        txtMessage.SelectionStart = rtbPosition + Len("<Address3>")

    End Sub

    Private Sub Address4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address4ToolStripMenuItem.Click
        Dim rtbPosition As Integer = txtMessage.SelectionStart

        txtMessage.SelectedText = "<Address4>"
        txtMessage.SelectionStart = rtbPosition + Len("<Address4>")


    End Sub

    Private Sub Address5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address5ToolStripMenuItem.Click
        Dim rtbPosition As Integer = txtMessage.SelectionStart

        txtMessage.SelectedText = "<Address5>"
        txtMessage.SelectionStart = rtbPosition + Len("<Address5>")

    End Sub

    ''' <summary>
    ''' Closes the form without sending.
    ''' </summary>
    Private Sub ToolStripCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripCancel.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Merges the message for the first customer in the current view only and then shows GroupBox3
    ''' in place of GroupBox1. A message made only of spaces counts as empty. If the view has no
    ''' rows, the loop body never runs and txtMessage2 keeps its earlier content.
    ''' </summary>
    Private Sub ToolStripPreviewEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripPreviewEmail.Click

        If Not Trim(txtMessage.Text) = "" Then
            ' Replace placeholders in Message 2
            For i = 0 To CustomersView.Count - 1

                txtMessage.SelectAll()
                txtMessage.Copy()
                txtMessage2.Text = ""
                txtMessage2.Select(txtMessage2.TextLength, 1)
                txtMessage2.Paste()

                If Not IsDBNull(CustomersView(i)("CustID")) Then
                    ReplacingText("<Customer ID>", CustomersView(i)("paddedCustID"))
                Else
                    ReplacingText("<Customer ID>", "")
                End If

                If Not IsDBNull(CustomersView(i)("CustomerName")) Then
                    ReplacingText("<Customer Name>", CustomersView(i)("CustomerName"))
                Else
                    ReplacingText("<Customer Name>", "")
                End If

                If Not IsDBNull(CustomersView(i)("Phone")) Then
                    ReplacingText("<Phone>", CustomersView(i)("Phone"))
                Else
                    ReplacingText("<Phone>", "")
                End If

                If Not IsDBNull(CustomersView(i)("Email")) Then
                    ReplacingText("<Email>", CustomersView(i)("Email"))
                Else
                    ReplacingText("<Email>", "")
                End If

                If Not IsDBNull(CustomersView(i)("Address1")) Then
                    ReplacingText("<Address1>", CustomersView(i)("Address1"))
                Else
                    ReplacingText("<Address1>", "")
                End If

                If Not IsDBNull(CustomersView(i)("Address2")) Then
                    ReplacingText("<Address2>", CustomersView(i)("Address2"))
                Else
                    ReplacingText("<Address2>", "")
                End If

                If Not IsDBNull(CustomersView(i)("Address3")) Then
                    ReplacingText("<Address3>", CustomersView(i)("Address3"))
                Else
                    ReplacingText("<Address3>", "")
                End If

                If Not IsDBNull(CustomersView(i)("Address4")) Then
                    ReplacingText("<Address4>", CustomersView(i)("Address4"))
                Else
                    ReplacingText("<Address4>", "")
                End If

                If Not IsDBNull(CustomersView(i)("Address5")) Then
                    ReplacingText("<Address5>", CustomersView(i)("Address5"))
                Else
                    ReplacingText("<Address5>", "")
                End If
                ' Leaves after the first row, so only the first customer in the filtered grid is
                ' previewed.
                Exit For

            Next
            GroupBox1.Visible = False
            GroupBox3.Visible = True
            ToolStripBack.Enabled = True
            ToolStripPreviewEmail.Enabled = False
        Else
            MsgBox("Nothing to preview!", MsgBoxStyle.Information, "Preview")
        End If

    End Sub

    ''' <summary>
    ''' Returns from the preview to the compose view and lets the preview be run again.
    ''' </summary>
    Private Sub ToolStripBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripBack.Click
        GroupBox3.Visible = False
        GroupBox1.Visible = True
        ToolStripBack.Enabled = False
        ToolStripPreviewEmail.Enabled = True
    End Sub
End Class
