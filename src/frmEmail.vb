' Edits and sends one stored email to one customer. The constructor records the email row's key,
' whether that row is new, and the customer's values. Load fills the row, lists the installed
' fonts and restores the saved attachment paths. Send builds a reused MailMessage from the form
' and the SMTP settings held in frmMain.mvarEmail, then writes the row back through Update_Email;
' Save and Save & Close write it without sending. Printing pages through the message box with
' checkPrint as the running offset, and the merge menu items insert customer values at the caret.
Imports System.Drawing.Text
Imports System.Net.Mail

Public Class frmEmail
    ''' <summary>
    ''' Key of the email row: Load fills it, Send and the two saves write it, and Cancel deletes it
    ''' while bNew is still set.
    ''' </summary>
    Private EmailID As Integer
    ''' <summary>
    ''' Set by the caller for a freshly created row. Save, Save &amp; Close and a completed Send
    ''' clear it, so a later Cancel keeps the row.
    ''' </summary>
    Private bNew As Boolean
    ''' <summary>
    ''' Holds the same string as strCustID. It is converted with CInt when the row is written, so a
    ''' customer id that is not numeric makes that write throw.
    ''' </summary>
    Private intCustID As String
    Private strCustID As String
    Private strCustName As String
    Private strPhone As String
    ''' <summary>
    ''' Recipient address. It is the only To entry of each sent message, is stored with the row, and
    ''' can be merged into the body.
    ''' </summary>
    Private strEmail As String
    Private strAddress1 As String
    Private strAddress2 As String
    Private strAddress3 As String
    Private strAddress4 As String
    Private strAddress5 As String
    ''' <summary>
    ''' Keeps only the last attachment built by Send; every one built is also added to
    ''' Mailmsg.Attachments.
    ''' </summary>
    Private Attachment As System.Net.Mail.Attachment
    ''' <summary>
    ''' Created once per form and reused by every Send, which is why Send clears its To and
    ''' Attachments lists first.
    ''' </summary>
    Private Mailmsg As New System.Net.Mail.MailMessage
    ''' <summary>
    ''' Character offset where the next printed page starts: BeginPrint resets it to 0 and each
    ''' PrintPage advances it.
    ''' </summary>
    Private checkPrint As Integer
    Private licence As clsLicenceKey


    Private Sub frmEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Send asks this object whether the licence is valid before it applies the sending limit.
        licence = New clsLicenceKey(My.Settings.Database1ConnectionString, "")

        ' Must run before the binding source below reads Current, because the row for EmailID only
        ' exists after this fill.
        Get_Email_By_EmailIDTableAdapter.Fill(Me.DSEmails.Get_Email_By_EmailID, CInt(EmailID))

        Dim MyFonts As New InstalledFontCollection()
        ToolStripFont.Items.Clear()

        'populates the combo boxes with the available fonts
        For Each Family As FontFamily In MyFonts.Families
            ToolStripFont.Items.Add(Family.Name)
        Next
        ' Moving from the cleared index -1 to 0 raises SelectedIndexChanged, so ShowNewFont
        ' applies the first listed family to the current selection.
        ToolStripFont.SelectedIndex = 0
        ToolStripFontSize.SelectedIndex = 0

        ' The sender address always starts as the reply-to address from the main form's settings.
        txtFrom.Text = frmMain.mvarEmail.ReplyTo

        ' Only an existing row restores attachments; a new email starts with an empty list.
        Select Case bNew

            Case False

                'For Attachments
                If Not IsDBNull(GetEmailByEmailIDBindingSource.Current.item("Attachments")) Then
                    Dim Attachments As String
                    Attachments = GetEmailByEmailIDBindingSource.Current.item("Attachments")
                    ' Paths are stored each followed by a comma, as Send and Save write them, so
                    ' the last split element is empty. For "a.pdf,b.doc," the split gives "a.pdf",
                    ' "b.doc" and "", and the Trim test drops the third.
                    Dim aryAttachments() As String = Attachments.Split(","c)
                    For i As Integer = 0 To UBound(aryAttachments)
                        If Trim(aryAttachments(i)) <> "" Then
                            lstAttachment.Items.Add(aryAttachments(i))
                        End If
                    Next
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Every customer value is captured here and is only read later, by Load, Send, the saves and
    ''' the merge items; bNew defaults to False for an existing row.
    ''' </summary>
    Public Sub New(ByVal EmailID As Integer, ByVal CustID As String, ByVal CustName As String, ByVal Phone As String, ByVal Email As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, Optional ByVal bNew As Boolean = False)

        Me.EmailID = EmailID
        Me.bNew = bNew


        Me.intCustID = CustID
        Me.strCustID = CustID
        Me.strCustName = CustName
        Me.strPhone = Phone
        Me.strEmail = Email
        Me.strAddress1 = Address1
        Me.strAddress2 = Address2
        Me.strAddress3 = Address3
        Me.strAddress4 = Address4
        Me.strAddress5 = Address5

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        checkPrint = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'Print the contents of the RichTextBox. PrintDocument returns number of characters printed.
        checkPrint = txtMessage.Print(checkPrint, txtMessage.TextLength, e)

        'If more characters exist print another page
        If (checkPrint < txtMessage.TextLength) Then
            ' Example: the box holds 5000 characters and the first page returns an offset of 2300.
            ' Because 2300 < 5000 another page is requested, and it starts printing at 2300.
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    Private Sub ToolStripAddAttach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAddAttach.Click

        OFD.CheckFileExists = True
        OFD.Title = "Select file(s) to attach"
        ' Cancel keeps the dialog's earlier FileNames, so nothing is added then.
        If OFD.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        Dim lngI As Integer

        ' Each chosen path is appended without a duplicate check, so the same file can be listed,
        ' and later attached, twice.
        For lngI = 0 To UBound(OFD.FileNames)
            lstAttachment.Items.Add(OFD.FileNames(lngI))
        Next
    End Sub

    Private Sub ToolStripRemoveAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripRemoveAttachment.Click
        ' -1 means nothing is selected; only the one selected entry is removed.
        If lstAttachment.SelectedIndex > -1 Then
            lstAttachment.Items.RemoveAt(lstAttachment.SelectedIndex)
        End If

    End Sub

    Private Sub ToolStripSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSend.Click
        Dim iCtr As Integer
        Dim smtpMail As SmtpClient
        Dim strAttachments As String
        Dim mailCredentials As System.Net.NetworkCredential
        Dim ex As Exception


        ' An empty host stops the send before any prompt, licence check or database access.
        If frmMain.mvarEmail.SMTPOutgoing = "" Then
            MsgBox("Your SMTP settings are not set. Go to Options to set these up!", vbExclamation, "SMTP settings not found")
            Exit Sub
        End If

        ' Without a valid licence, sending is refused once EmailHistory holds 100 or more rows.
        ' The table is refilled on each click, so rows written earlier in this session also count.
        If Not licence.ValidateLicence Then
            EmailHistoryTableAdapter.Fill(Me.DSEmails.EmailHistory)
            If Me.DSEmails.EmailHistory.Rows.Count >= 100 Then
                MsgBox("You are currently using JalroBex Lite, which is limited to 100 emails, Select Buy Now from the menu to upgrade to JalroBex Pro.")
                Exit Sub
            End If
        End If

        If MsgBox("Are you sure you wish to send emails to all customers in the list below", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                HourGlass(True)
                smtpMail = New SmtpClient()

                smtpMail.Host = frmMain.mvarEmail.SMTPOutgoing
                smtpMail.UseDefaultCredentials = False

                ' MailAddress throws on an empty or malformed sender. The Catch below shows the
                ' message, and nothing is sent or saved.
                Mailmsg.From = New System.Net.Mail.MailAddress(txtFrom.Text)
                ' The message belongs to the form, so the recipient and attachments of an earlier
                ' Send, sent or failed, are cleared first and are not added twice.
                Mailmsg.To.Clear()
                Mailmsg.Attachments.Clear()
                ' The message always has exactly one recipient, this customer's address.
                Mailmsg.To.Add(strEmail)

                Mailmsg.Subject = txtSubject.Text

                strAttachments = ""

                ' Creating each Attachment opens the file, so a path that no longer exists throws
                ' into the Catch. The path string is built in the same comma format that Load
                ' splits.
                For iCtr = 0 To lstAttachment.Items.Count - 1
                    Attachment = New System.Net.Mail.Attachment(CStr(lstAttachment.Items.Item(iCtr)))
                    strAttachments = strAttachments & lstAttachment.Items.Item(iCtr).ToString & ","
                    Mailmsg.Attachments.Add(Attachment)
                Next iCtr

                Mailmsg.Body = txtMessage.Text

                ' An empty port setting falls back to 25; any other value is converted implicitly
                ' from the settings string.
                If frmMain.mvarEmail.Port = "" Then
                    smtpMail.Port = 25
                Else
                    smtpMail.Port = frmMain.mvarEmail.Port
                End If

                ' Credentials are attached only when the settings ask for them; otherwise the
                ' client keeps UseDefaultCredentials False from above.
                If frmMain.mvarEmail.UseCred = True Then
                    mailCredentials = New System.Net.NetworkCredential()

                    mailCredentials.UserName = frmMain.mvarEmail.Username
                    mailCredentials.Password = frmMain.mvarEmail.Password

                    smtpMail.UseDefaultCredentials = True
                    smtpMail.Credentials = mailCredentials
                End If

                ' If this throws, the row is not updated and bNew keeps its value, so Cancel still
                ' deletes a new row after a failed send.
                smtpMail.Send(Mailmsg)

                ' Reached only after a successful send. It stores Now as the row's time together
                ' with the sent fields and attachment paths.
                Get_Email_By_EmailIDTableAdapter.Update_Email(EmailID, Now, CInt(intCustID), strEmail, txtFrom.Text, txtSubject.Text, txtMessage.Text, strAttachments)

                bNew = False

                MsgBox("Email sent successfully!", vbInformation, "Email Sent")

            Catch ex
                MsgBox(ex.Message)
            End Try


            ' Outside the Try, so the busy cursor is cleared after both success and failure.
            HourGlass(False)
        End If


    End Sub

    ''' <summary>
    ''' Toggles bold on the selection and keeps its italic and underline. The new font is built from
    ''' the control's own Font, so family and size revert to the box's default.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim NewFontStyle As System.Drawing.FontStyle

        ' A selection of mixed fonts has no SelectionFont: it takes the control's font first.
        If txtMessage.SelectionFont Is Nothing Then txtMessage.SelectionFont = txtMessage.Font
        ' Example: for a bold italic selection, the style starts as Regular, then Italic is added,
        ' which leaves italic only.
        If txtMessage.SelectionFont.Bold = True Then
            NewFontStyle = FontStyle.Regular
        Else
            NewFontStyle = FontStyle.Bold
        End If

        If txtMessage.SelectionFont.Italic = True Then
            NewFontStyle = NewFontStyle Or FontStyle.Italic
        End If

        If txtMessage.SelectionFont.Underline = True Then
            NewFontStyle = NewFontStyle Or FontStyle.Underline
        End If

        Dim CurrentFont As System.Drawing.Font = _
            New Font(txtMessage.Font, NewFontStyle)
        txtMessage.SelectionFont = CurrentFont


    End Sub

    ''' <summary>
    ''' Toggles italic the same way as the bold button, keeping bold and underline, and resets
    ''' family and size to the box's font.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click

        Dim NewFontStyle As System.Drawing.FontStyle

        ' A selection of mixed fonts has no SelectionFont: it takes the control's font first.
        If txtMessage.SelectionFont Is Nothing Then txtMessage.SelectionFont = txtMessage.Font
        If txtMessage.SelectionFont.Italic = True Then
            NewFontStyle = FontStyle.Regular
        Else
            NewFontStyle = FontStyle.Italic
        End If

        If txtMessage.SelectionFont.Bold = True Then
            NewFontStyle = NewFontStyle Or FontStyle.Bold
        End If

        If txtMessage.SelectionFont.Underline = True Then
            NewFontStyle = NewFontStyle Or FontStyle.Underline
        End If

        Dim CurrentFont As System.Drawing.Font = _
   New Font(txtMessage.Font, NewFontStyle)
        txtMessage.SelectionFont = CurrentFont
    End Sub

    ''' <summary>
    ''' Toggles underline the same way, keeping bold and italic, and resets family and size to the
    ''' box's font.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim NewFontStyle As System.Drawing.FontStyle

        ' A selection of mixed fonts has no SelectionFont: it takes the control's font first.
        If txtMessage.SelectionFont Is Nothing Then txtMessage.SelectionFont = txtMessage.Font
        If txtMessage.SelectionFont.Underline = True Then
            NewFontStyle = FontStyle.Regular
        Else
            NewFontStyle = FontStyle.Underline
        End If

        If txtMessage.SelectionFont.Bold = True Then
            NewFontStyle = NewFontStyle Or FontStyle.Bold
        End If

        If txtMessage.SelectionFont.Italic = True Then
            NewFontStyle = NewFontStyle Or FontStyle.Italic
        End If

        Dim CurrentFont As System.Drawing.Font = _
   New Font(txtMessage.Font, NewFontStyle)
        txtMessage.SelectionFont = CurrentFont

    End Sub

    Private Sub ToolStripRightAllign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripRightAllign.Click
        ' Alignment applies to each paragraph the selection touches.
        txtMessage.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    Private Sub ToolStripLeftAllign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLeftAllign.Click
        txtMessage.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub ToolStripCentreAllign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripCentreAllign.Click
        txtMessage.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    ''' <summary>
    ''' Each size choice rebuilds the selection font through ShowNewFont.
    ''' </summary>
    Private Sub ToolStripFontSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFontSize.SelectedIndexChanged

        ShowNewFont()

    End Sub

    ''' <summary>
    ''' Applies the chosen family and size to the selection. The style is always Regular, so bold,
    ''' italic and underline set by the toggle buttons are dropped.
    ''' </summary>
    Private Sub ShowNewFont()
        Dim NewFontStyle As System.Drawing.FontStyle
        Dim NewFontSize As Single
        Dim FontFamilyName As String
        NewFontStyle = FontStyle.Regular
        NewFontSize = 8

        Try
            ' Parsing uses the current culture. Text that cannot be parsed, such as an empty box,
            ' leaves the size at 8.
            NewFontSize = Single.Parse(ToolStripFontSize.Text)
        Catch ex As Exception

        End Try

        'if they choose a typeface then make it that, otherwise use Times New Roman
        FontFamilyName = "Times New Roman"

        ' SelectedItem is Nothing only while no family is chosen, so the default family is used
        ' then.
        If Not Me.ToolStripFont.SelectedItem Is Nothing Then
            FontFamilyName = Me.ToolStripFont.SelectedItem.ToString
        End If

        'Create the new font 
        Dim NewFont As System.Drawing.Font = _
           New Font(FontFamilyName, NewFontSize, NewFontStyle)

        'Assign the font to the SelectionFont
        txtMessage.SelectionFont = NewFont

    End Sub

    Private Sub ToolStripFont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFont.SelectedIndexChanged
        ShowNewFont()
    End Sub

    Private Sub btnPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageSetup.Click
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub btnPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPreview.Click
        HourGlass(True)
        ' The preview window is sized to the full primary screen before it opens.
        PrintPreviewDialog1.Height = Screen.PrimaryScreen.Bounds.Height
        PrintPreviewDialog1.Width = Screen.PrimaryScreen.Bounds.Width

        Me.PrintPreviewDialog1.ShowDialog()
        HourGlass(False)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Printing runs BeginPrint and then PrintPage until HasMorePages is False.
            Me.PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Inserts the customer id at the caret, replacing any selected text.
    ''' </summary>
    Private Sub CustomerIDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerIDToolStripMenuItem.Click
        Dim lngCurPos As Integer

        lngCurPos = txtMessage.SelectionStart

        txtMessage.SelectedText = strCustID
        ' Leaves the caret after the inserted text. Example: caret at 10 and id "C123" gives 10 +
        ' 4 = 14. Len returns 0 for Nothing, so an empty value leaves the caret in place.
        txtMessage.SelectionStart = lngCurPos + Len(strCustID)
    End Sub

    ''' <summary>
    ''' Same insertion as the customer id item, using the customer name.
    ''' </summary>
    Private Sub CustomerNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerNameToolStripMenuItem.Click
        Dim lngCurPos As Integer

        lngCurPos = txtMessage.SelectionStart

        txtMessage.SelectedText = strCustName
        txtMessage.SelectionStart = lngCurPos + Len(strCustName)
    End Sub

    ''' <summary>
    ''' Same insertion pattern, using the phone number.
    ''' </summary>
    Private Sub PhoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhoneToolStripMenuItem.Click
        Dim lngCurPos As Integer

        lngCurPos = txtMessage.SelectionStart

        txtMessage.SelectedText = strPhone
        txtMessage.SelectionStart = lngCurPos + Len(strPhone)
    End Sub

    ''' <summary>
    ''' Same insertion pattern, using the recipient address.
    ''' </summary>
    Private Sub EmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailToolStripMenuItem.Click
        Dim lngCurPos As Integer

        lngCurPos = txtMessage.SelectionStart

        txtMessage.SelectedText = strEmail
        txtMessage.SelectionStart = lngCurPos + Len(strEmail)
    End Sub

    ''' <summary>
    ''' Same insertion pattern for the first address line; the four items below repeat it for lines
    ''' two to five.
    ''' </summary>
    Private Sub Address1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address1ToolStripMenuItem.Click
        Dim lngCurPos As Integer

        lngCurPos = txtMessage.SelectionStart

        txtMessage.SelectedText = strAddress1
        txtMessage.SelectionStart = lngCurPos + Len(strAddress1)
    End Sub

    Private Sub Address2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address2ToolStripMenuItem.Click
        Dim lngCurPos As Integer

        lngCurPos = txtMessage.SelectionStart

        txtMessage.SelectedText = strAddress2
        txtMessage.SelectionStart = lngCurPos + Len(strAddress2)
    End Sub

    Private Sub Address3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address3ToolStripMenuItem.Click
        Dim lngCurPos As Integer

        lngCurPos = txtMessage.SelectionStart

        txtMessage.SelectedText = strAddress3
        txtMessage.SelectionStart = lngCurPos + Len(strAddress3)
    End Sub

    Private Sub Address4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address4ToolStripMenuItem.Click
        Dim lngCurPos As Integer

        lngCurPos = txtMessage.SelectionStart

        txtMessage.SelectedText = strAddress4
        txtMessage.SelectionStart = lngCurPos + Len(strAddress4)
    End Sub

    Private Sub Address5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Address5ToolStripMenuItem.Click
        Dim lngCurPos As Integer

        lngCurPos = txtMessage.SelectionStart

        txtMessage.SelectedText = strAddress5
        txtMessage.SelectionStart = lngCurPos + Len(strAddress5)
    End Sub

    Private Sub ToolStripCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripCancel.Click
        ' A new row that was never saved or successfully sent is removed, so cancelling leaves no
        ' empty email behind.
        If bNew Then
            EmailHistoryTableAdapter.Delete(EmailID)
        End If
        Me.Close()
    End Sub

    Private Sub ToolStripSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSave.Click
        Dim iCtr As Integer
        Dim strAttachments As String

        HourGlass(True)
        ' Cleared before the write, so a later Cancel no longer deletes this row.
        bNew = False

        strAttachments = ""
        ' Same trailing-comma format that Send writes and Load splits; an empty list stores "".
        For iCtr = 0 To lstAttachment.Items.Count - 1
            strAttachments = strAttachments & lstAttachment.Items.Item(iCtr).ToString & ","
        Next iCtr

        ' Writes the current fields with Now as the time, the same call Send makes after sending,
        ' but no mail is sent.
        Get_Email_By_EmailIDTableAdapter.Update_Email(EmailID, Now, CInt(intCustID), strEmail, txtFrom.Text, txtSubject.Text, txtMessage.Text, strAttachments)
        HourGlass(False)
    End Sub

    ''' <summary>
    ''' Performs the same write as Save and then closes the form.
    ''' </summary>
    Private Sub ToolStripSaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSaveClose.Click
        Dim iCtr As Integer
        Dim strAttachments As String

        HourGlass(True)
        bNew = False

        strAttachments = ""
        For iCtr = 0 To lstAttachment.Items.Count - 1
            strAttachments = strAttachments & lstAttachment.Items.Item(iCtr).ToString & ","
        Next iCtr

        Get_Email_By_EmailIDTableAdapter.Update_Email(EmailID, Now, CInt(intCustID), strEmail, txtFrom.Text, txtSubject.Text, txtMessage.Text, strAttachments)
        HourGlass(False)
        Me.Close()
    End Sub

End Class
