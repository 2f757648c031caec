' Shows the call list from DsCalls.getcalls in DataGrid_calls through one DataView, CallsView, and
' lets the user narrow it by group, analyst and search text, open a call, close it with a note, or
' reassign it from a context menu. On load the call data is refreshed through frmMain, the
' reassign menu is built and the group combo is filled. When a group selection changes, the
' analyst combo is rebuilt; when an analyst selection changes, the filter is reapplied, so one
' rebuild can run through both handlers. Several methods overwrite CallsView.RowFilter in turn,
' and the grid shows whichever filter was set last. Row background colours come from the severity
' arrays filled by Load_Severites, and the SLA traffic light is set while the Elapsed cell is
' formatted.
Imports System.Drawing.Color

Public Class ContCalls
    ''' <summary>
    ''' Working value for GetRowColour, reset to white on every call before the severity lookup.
    ''' </summary>
    Dim CorrectColor As Drawing.Color
    ' The traffic lights are icons; the grid's image column (under Mono) paints only images.
    Dim GreenImage As Image = My.Resources.BALL_GREEN_.ToBitmap
    Dim AmberImage As Image = My.Resources.BALL_YELLOW_.ToBitmap
    Dim RedImage As Image = My.Resources.BALL_RED_.ToBitmap

    ''' <summary>
    ''' Images for the reassign menu's user items, chosen by each user's Connected flag in
    ''' Load_Reassign.
    ''' </summary>
    Dim imgLoggedOn As Image = My.Resources.LED_Square_Green
    Dim imgNotLoggedOn As Image = My.Resources.LED_Square_Red

    ''' <summary>
    ''' The only view bound to the grid. PopulateGroupsCombo clears its RowFilter, Construct_Filter
    ''' sets a trial filter for each column to count matches, and FilterCallList and
    ''' Selected_results_ItemClicked set the filter the user finally sees.
    ''' </summary>
    Dim CallsView As DataView

    Private LastPosition As Integer
    'index connecting severity to colour for ownership backcolour
    Dim arrayColourID() As Integer
    ''' <summary>
    ''' Parallel arrays: the same index in each holds one severity and its colour ID. Slot 0 is a
    ''' placeholder, so real entries start at 1.
    ''' </summary>
    Dim arraySeverityID() As Integer

#Region " Instancing "
    ''' <summary>
    ''' Takes the caller's DSCalls and binds the grid to a new view over its getcalls table. The
    ''' grid shows that table's rows as filtered by CallsView.
    ''' </summary>
    Public Sub New(ByVal Calls As DSCalls)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DsCalls = Calls
        ' Must follow InitializeComponent, because DataGrid_calls has to exist before its
        ' DataSource is set on the next line.
        CallsView = New DataView(DsCalls.getcalls)
        DataGrid_calls.DataSource = CallsView
    End Sub
#End Region
#Region " Screen Buttons "
#Region " Close Call "
    ''' <summary>
    ''' Asks for a closure note in frmCallClosure. Only on OK does it first store the note, then run
    ''' the CloseCall stored procedure, then refresh the list. A cancelled dialog writes nothing.
    ''' </summary>
    Private Sub cmdCloseCall_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CallID As Integer
        ' Nothing to close when no row is selected.
        If DataGrid_calls.SelectedRows.Count = 0 Then Exit Sub
        ' The cell value is converted implicitly to Integer for the dialog and the stored
        ' procedure.
        CallID = DataGrid_calls.SelectedRows(0).Cells("paddedcallid").Value
        Dim frmCCCmt As New frmCallClosure(CallID)
        frmCCCmt.ShowDialog()
        If frmCCCmt.DialogResult = DialogResult.OK Then
            ' The closure note text is wrapped between two marker lines with blank lines around
            ' it. The current user's ID and name fill both pairs of analyst fields.
            GetCallNotesTableAdapter.Insert(CallID, "", "***CALL CLOSURE NOTE***" & vbNewLine & vbNewLine & frmCCCmt.ClosureNote & vbNewLine & vbNewLine & "***CALL CLOSURE NOTE***", Now, frmMain.CurrentUser.AnalystID, frmMain.CurrentUser.AnalystName, frmMain.CurrentUser.AnalystID, frmMain.CurrentUser.AnalystName, "", "", 1, Now, Now, Now)

            Dim CloseCallcmd As New SqlClient.SqlCommand
            Dim ClosePrm As SqlClient.SqlParameter
            CloseCallcmd.CommandText = "CloseCall"
            CloseCallcmd.CommandType = CommandType.StoredProcedure

            ClosePrm = CloseCallcmd.Parameters.Add("@CallID", SqlDbType.Int)
            ClosePrm.Direction = ParameterDirection.Input
            ClosePrm.Value = CallID
            ' The command borrows the table adapter's connection, opens it and closes it in
            ' Finally. The connection is left closed even if the procedure throws. The exception
            ' then still reaches the caller, and RefreshCalls is skipped.
            CloseCallcmd.Connection = GetcallsTableAdapter.Connection
            GetcallsTableAdapter.Connection.Open()
            Try
                CloseCallcmd.ExecuteScalar()
            Finally
                GetcallsTableAdapter.Connection.Close()
            End Try
            frmMain.RefreshCalls()
        End If
    End Sub
#End Region
#Region " Reassign "
    ''' <summary>
    ''' The clicked menu item's Name carries both IDs as two four-digit, zero-padded fields built by
    ''' Load_Reassign. For example, "00120007" means group 12 and user 7. So a group or user ID must
    ''' fit in four digits to be read back correctly.
    ''' </summary>
    Private Sub reassign_Click(ByVal Sender As Object, ByVal e As System.EventArgs)

        If DataGrid_calls.SelectedRows.Count > 0 Then
            Dim GroupID As Integer
            Dim UserID As Integer
            Dim CallID As Integer
            ' The hourglass is turned off at the end of the method on every normal path, including
            ' a No answer. The Catch below does it before rethrowing, because a thrown exception
            ' skips that final line.
            HourGlass(True)
            GroupID = CInt(CType(Sender, ToolStripMenuItem).Name.Substring(0, 4))
            UserID = CInt(CType(Sender, ToolStripMenuItem).Name.Substring(4, 4))
            CallID = DataGrid_calls.SelectedRows(0).Cells("paddedcallid").Value
            If MsgBox("Are you sure you want to reassign call " & DataGrid_calls.SelectedRows(0).Cells("paddedcallid").Value & " to " & CType(Sender, ToolStripMenuItem).Text, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Dim ReassignCmd As New SqlClient.SqlCommand
                Dim GroupPrm As SqlClient.SqlParameter
                Dim AnalystPrm As SqlClient.SqlParameter
                Dim CallIDPrm As SqlClient.SqlParameter

                ReassignCmd.CommandText = "ReassignCall"
                ReassignCmd.CommandType = CommandType.StoredProcedure

                GroupPrm = ReassignCmd.Parameters.Add("@CallGroupID", SqlDbType.Int)
                GroupPrm.Direction = ParameterDirection.Input
                GroupPrm.Value = GroupID
                AnalystPrm = ReassignCmd.Parameters.Add("@CallAnalystID", SqlDbType.Int)
                AnalystPrm.Direction = ParameterDirection.Input
                AnalystPrm.Value = UserID
                CallIDPrm = ReassignCmd.Parameters.Add("@CallID", SqlDbType.Int)
                CallIDPrm.Direction = ParameterDirection.Input
                CallIDPrm.Value = CallID
                ReassignCmd.Connection = GetcallsTableAdapter.Connection
                GetcallsTableAdapter.Connection.Open()
                Try
                    ReassignCmd.ExecuteScalar()
                Catch
                    HourGlass(False)
                    Throw
                Finally
                    GetcallsTableAdapter.Connection.Close()
                End Try
                ' The reassignment is already committed at this point. The email question that
                ' follows only informs the new analyst and cannot undo it.
                frmMain.RefreshCalls()
                If frmMain.mvarEmail.UseEmail Then
                    If MsgBox("Do you wish to email " & CType(Sender, ToolStripMenuItem).Text & " to let them know they have a call assigned to them?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Email Analyst?") = MsgBoxResult.Yes Then
                        ' The list was refreshed above, so the selected row may be another call now.
                        EmailUser(UserID, Format(CallID, "000000"))
                    End If
                End If
            End If
            HourGlass(False)
        End If
    End Sub
#End Region
#End Region
    ''' <summary>
    ''' CallID arrives already formatted to six digits, for example 123 becomes "000123". The
    ''' address is looked up in DsCalls.Users and the mail is sent with the SMTP settings held in
    ''' frmMain.mvarEmail. Any failure while building or sending is shown in a message box and goes
    ''' no further.
    ''' </summary>
    Private Sub EmailUser(ByVal UserID As Integer, ByVal CallID As String)
        Dim ThisMessage As New System.Net.Mail.MailMessage
        Dim strEmail As String = ""
        Dim objSmtp As System.Net.Mail.SmtpClient
        ' Without an outgoing server nothing is attempted and the user is sent to Options.
        If frmMain.mvarEmail.SMTPOutgoing = "" Then
            MsgBox("Your SMTP settings are not set. Go to Options to set these up!", MsgBoxStyle.Exclamation, "SMTP settings not found")
            Exit Sub
        End If
        ' If several rows share the user ID, the last one's email is used. A NULL email reads as
        ' none.
        For Each Row As DataRow In DsCalls.Users.Rows
            If Row.Item("User_ID") = UserID Then
                strEmail = Row.Item("Email") & ""
            End If
        Next
        If strEmail = "" Then
            MsgBox("This user has no email setup", MsgBoxStyle.Information, "No Email Found")
            Exit Sub
        End If
        'Assign Properties 
        Try
            objSmtp = New System.Net.Mail.SmtpClient()
            objSmtp.Host = frmMain.mvarEmail.SMTPOutgoing
            objSmtp.UseDefaultCredentials = False
            ' The sender is the current analyst's own address when there is one, otherwise the
            ' configured reply-to address.
            If frmMain.CurrentUser.Email <> "" Then
                ThisMessage.From = New System.Net.Mail.MailAddress(frmMain.CurrentUser.Email)
            Else
                ThisMessage.From = New System.Net.Mail.MailAddress(frmMain.mvarEmail.ReplyTo)
            End If
            ThisMessage.To.Add(strEmail)
            ThisMessage.Subject = "You have been assigned the following call ID " & CallID
            ' "hh" is the 12-hour clock with no AM/PM marker, so 14:05:09 appears as 02:05:09.
            ThisMessage.Body = "This call was assigned to you by " & frmMain.CurrentUser.AnalystName.ToString _
             & " at " & Format(Now, "hh:mm:ss") & " on " & Now.Date
            ' An empty port setting falls back to 25. Any other value is converted implicitly from
            ' the setting to an Integer.
            If frmMain.mvarEmail.Port = "" Then
                objSmtp.Port = 25
            Else
                objSmtp.Port = frmMain.mvarEmail.Port
            End If

            If frmMain.mvarEmail.UseCred = True Then
                Dim NetworkCred As New System.Net.NetworkCredential
                NetworkCred.UserName = frmMain.mvarEmail.Username
                NetworkCred.Password = frmMain.mvarEmail.Password
                ' Setting UseDefaultCredentials replaces SmtpClient.Credentials, so it has to come
                ' before the next line. In this order the named credential built above is the one
                ' used.
                objSmtp.UseDefaultCredentials = True
                objSmtp.Credentials = NetworkCred
            End If
            objSmtp.Send(ThisMessage)
            ThisMessage.Dispose()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#Region " Drop Downs "
    ''' <summary>
    ''' Rebuilds the group list with a call count for each group and keeps the previously selected
    ''' positions of both combos. Positions are captured before Clear, because clearing resets the
    ''' selection.
    ''' </summary>
    Private Sub PopulateGroupsCombo()
        Dim Analyst_Position As Integer
        Dim Group_Position As Integer
        If cboGroups.Items.Count > 0 Then Group_Position = cboGroups.SelectedIndex Else Group_Position = 0
        If cboAnalyst.Items.Count > 0 Then Analyst_Position = cboAnalyst.SelectedIndex Else Analyst_Position = 0

        cboGroups.Items.Clear()

        Dim Rows As Integer

        ' Find needs the view sorted on the column it searches, so GroupCalls is sorted by
        ' GroupID.
        Dim view As DataView = New DataView(DsCalls.GroupCalls)
        view.Sort = "GroupID"
        Dim grpCount As Integer

        ' Clearing the filter makes CallsView.Count the total number of calls for the "All Groups"
        ' entry. It also shows every call in the grid until a filter is applied again.
        CallsView.RowFilter = ""
        Rows = CallsView.Count
        cboGroups.Items.Add(New ExtendedValueDescriptionPair(0, "All Groups", Rows))

        For Each Row As DataRow In DsCalls.Groups.Rows
            Try
                ' Find returns the row index or -1. For example, a GroupCalls row (3, 17) gives
                ' group 3 a count of 17, and a group with no row gets 0. Any failure in the lookup
                ' or conversion also gives 0.
                grpCount = view.Find(Row("Group_ID"))
                If grpCount <> -1 Then
                    Rows = view.Item(grpCount).Item("CallCount").ToString
                Else : Rows = 0
                End If
            Catch ex As Exception
                Rows = 0
            End Try
            ' A group whose ID is 0 gets the same total as "All Groups".
            If Row.Item("Group_ID").ToString = "0" Then Rows = CallsView.Count

            cboGroups.Items.Add(New ExtendedValueDescriptionPair(Row("Group_ID"), Row("Group_Name"), Rows))
        Next
        If cboGroups.Items.Count > 0 Then
            ' When this index differs from the current one, cboGroups_SelectedIndexChanged runs.
            ' It resets and rebuilds the analyst list, and the analyst position captured at the
            ' start is put back below.
            cboGroups.SelectedIndex = Group_Position
        End If
        If cboAnalyst.Items.Count > 0 Then
            ' A saved position past the end of the rebuilt list falls back to the first entry,
            ' "All Analysts".
            If cboAnalyst.Items.Count > Analyst_Position Then
                cboAnalyst.SelectedIndex = Analyst_Position
            Else
                cboAnalyst.SelectedIndex = 0
            End If
        End If
        Count_lbl.Text = CallsView.Count & " calls"
    End Sub
    ''' <summary>
    ''' Rebuilds the analyst list for the selected group, each entry with a call count. A group must
    ''' be selected, because its item is cast and read with no null check.
    ''' </summary>
    Private Sub PopulateAnalystCombo()
        Dim ThisView As DataView = New DataView(DsCalls.AnalystCalls)

        Dim Rows As Integer
        ' The group ID is kept as a string and compared with numeric Group_ID values below through
        ' implicit conversion.
        Dim SelectedGroupId As String = CType(cboGroups.SelectedItem, ExtendedValueDescriptionPair).Value
        Dim Analyst_Position As Integer
        If cboAnalyst.Items.Count > 0 Then Analyst_Position = cboAnalyst.SelectedIndex Else Analyst_Position = 0

        Dim Users As DataTable = DsCalls.Users
        ThisView.Sort = "AnalystID"

        cboAnalyst.Items.Clear()
        'first entry in combo as 'All', but actually selecting the 'All Groups' entry
        Rows = CType(cboGroups.SelectedItem, ExtendedValueDescriptionPair).CallCount
        cboAnalyst.Items.Add(New ExtendedValueDescriptionPair(0, "All Analysts", Rows))

        For Each Row As DataRow In Users.Rows
            'add the user to the list if AFTER that group was selected, the user has calls assigned to that group (use dataview filter)
            If Row.Item("Group_ID") = SelectedGroupId Or Row.Item("Group_ID") = 0 Or SelectedGroupId = 0 Then
                Dim CallCount As Integer
                Try
                    ' Same lookup as for groups: the index of the user's AnalystCalls row gives
                    ' its CallCount, and a missing row or any error gives 0.
                    CallCount = ThisView.Find(Row("USER_ID"))
                    If CallCount <> -1 Then
                        Rows = ThisView.Item(CallCount).Item("CallCount").ToString
                    Else : Rows = 0
                    End If
                Catch ex As Exception
                    Rows = 0
                End Try
                ' Users with Group_ID 0 show the selected group's total instead of their own
                ' count.
                If Row.Item("Group_ID") = 0 Then Rows = CType(cboGroups.SelectedItem, ExtendedValueDescriptionPair).CallCount
                cboAnalyst.Items.Add(New ExtendedValueDescriptionPair(Row("User_ID"), Row("User_Name"), Rows))
            End If
        Next
        If cboAnalyst.Items.Count > 0 Then
            If cboAnalyst.Items.Count > Analyst_Position Then
                cboAnalyst.SelectedIndex = Analyst_Position
            Else
                cboAnalyst.SelectedIndex = 0
            End If
        End If
        Count_lbl.Text = CallsView.Count & " calls"
    End Sub
    ''' <summary>
    ''' Groups must be filled before analysts, because PopulateAnalystCombo reads the selected
    ''' group. Severities and the reassign menu are reloaded after them.
    ''' </summary>
    Public Sub DataRefresh()
        PopulateGroupsCombo()
        PopulateAnalystCombo()
        Load_Severites()
        Load_Reassign()
    End Sub
    ''' <summary>
    ''' Reads every SEVERITIES row and rebuilds both lookup arrays from scratch, so a change in the
    ''' table shows on the next call.
    ''' </summary>
    Private Sub Load_Severites()
        Dim Cn As New SqlClient.SqlConnection(My.MySettings.Default.Database1ConnectionString)
        Dim Cmd As New SqlClient.SqlCommand
        Dim Count As Integer
        Dim Colour As Integer
        Dim SeverityID As Integer
        Dim rdr As SqlClient.SqlDataReader

        ' Resets each array to a single unused slot 0, so the first row lands at index 1.
        ' GetRowColour's loop also starts at 1.
        ReDim arrayColourID(0)
        ReDim arraySeverityID(0)

        Cmd.CommandText = ("SELECT * FROM SEVERITIES")
        Cmd.CommandType = CommandType.Text
        Cmd.Connection = Cn

        Cn.Open()
        rdr = Cmd.ExecuteReader()

        While rdr.Read
            Count += 1
            SeverityID = Trim(rdr("Severity_ID"))
            ' A NULL ColourID falls back to 1, the first colour case in GetRowColour.
            If Not IsDBNull(rdr("ColourID")) Then
                Colour = CInt(Trim(rdr("ColourID")))
            Else : Colour = 1
            End If
            ' Each row grows both arrays by one, keeping them the same length. With three severity
            ' rows, each array ends with indices 0 to 3 and entries 1 to 3 filled.
            ReDim Preserve arrayColourID(UBound(arrayColourID) + 1)
            arrayColourID(UBound(arrayColourID)) = Colour

            ReDim Preserve arraySeverityID(UBound(arraySeverityID) + 1)
            arraySeverityID(UBound(arraySeverityID)) = SeverityID

        End While
        rdr.Close()
        Cn.Close()

    End Sub
#End Region

    ''' <summary>
    ''' The order is: refresh the call data, build the reassign menu, then fill the groups (which
    ''' can in turn rebuild the analysts and apply the filter), then load severity colours for row
    ''' painting.
    ''' </summary>
    Private Sub ContCalls_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        frmMain.RefreshCalls()

        HourGlass(True)
        Load_Reassign()
        PopulateGroupsCombo()
        Load_Severites()
        HourGlass(False)

    End Sub
    ''' <summary>
    ''' Builds the reassign menu as groups with their users beneath. Group 0 is left out, so its
    ''' users never appear. Only user items get a click handler, so clicking a group item reassigns
    ''' nothing.
    ''' </summary>
    Private Sub Load_Reassign()
        'Reassign call context menu
        Dim GrpMenuItem As ToolStripMenuItem
        Dim MenuItem As ToolStripMenuItem

        Dim Group As DataTable
        Dim User As DataTable

        Group = DsCalls.Groups
        User = DsCalls.Users

        ' Old items are dropped first, so repeated calls from DataRefresh do not add duplicate
        ' groups.
        mnuReassign.DropDownItems.Clear()
        HourGlass(True)

        For Each row As DataRow In Group.Rows
            If row("Group_ID") <> 0 Then
                GrpMenuItem = New ToolStripMenuItem
                GrpMenuItem.Text = row("Group_Name")
                ' The group item follows the same eight-digit name pattern with a zero user part.
                GrpMenuItem.Name = CStr(row("Group_ID")).PadLeft(4, "0"c) & "0000"

                For Each ANpopRow As DataRow In User.Rows
                    If ANpopRow("Group_ID") = row("Group_ID") Then
                        MenuItem = New ToolStripMenuItem
                        ' A NULL Connected value is shown as not logged on, the same as False.
                        If Not IsDBNull(ANpopRow("Connected")) Then
                            If ANpopRow("Connected") = True Then
                                MenuItem.Image = imgLoggedOn
                            Else
                                MenuItem.Image = imgNotLoggedOn
                            End If
                        Else
                            MenuItem.Image = imgNotLoggedOn
                        End If
                        ' Magenta comes from the imported Color members. It is drawn as
                        ' transparent in the menu image.
                        MenuItem.ImageTransparentColor = Magenta
                        MenuItem.Text = ANpopRow("User_Name")
                        ' Example: group 12 and user 7 give "00120007", which reassign_Click
                        ' splits back with Substring(0, 4) and Substring(4, 4).
                        MenuItem.Name = CStr(row("Group_ID")).PadLeft(4, "0"c) & CStr(ANpopRow("USER_ID")).PadLeft(4, "0"c)
                        AddHandler MenuItem.Click, AddressOf reassign_Click
                        GrpMenuItem.DropDownItems.Add(MenuItem)
                    End If
                Next
                mnuReassign.DropDownItems.Add(GrpMenuItem)
            End If
        Next

        HourGlass(False)
    End Sub
    ''' <summary>
    ''' Returns the folder the application started from.
    ''' </summary>
    Public Function AppPath() As String
        Return Application.StartupPath
    End Function
    ''' <summary>
    ''' The analyst index is reset before the rebuild, so PopulateAnalystCombo saves position 0 and
    ''' the new group's list starts on "All Analysts".
    ''' </summary>
    Private Sub cboGroups_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGroups.SelectedIndexChanged
        If cboAnalyst.Items.Count > 0 Then cboAnalyst.SelectedIndex = 0
        PopulateAnalystCombo()
    End Sub
    ''' <summary>
    ''' Every change to the analyst selection reapplies the filter, including changes made while the
    ''' combos are being rebuilt.
    ''' </summary>
    Private Sub cboAnalyst_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAnalyst.SelectedIndexChanged
        FilterCallList()
    End Sub

    ''' <summary>
    ''' For Elapsed cells only, shows the time since CallLoggedDate as "D Days HH:MM". It also sets
    ''' the row's Traffic image from how much of the SLA is left, so the light is refreshed whenever
    ''' that cell is formatted.
    ''' </summary>
    Private Sub DataGrid_calls_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGrid_calls.CellFormatting
        Dim Elapsed_Time As Double
        Dim Sla As String = 0
        Dim Rip_overdue As Double
        Dim BadSla As Boolean
        If DataGrid_calls.Columns(e.ColumnIndex).Name = "Elapsed" Then

            Dim startDate As Date
            startDate = Date.Now()
            Elapsed_Time = DateDiff(DateInterval.Hour, DataGrid_calls.Rows(e.RowIndex).Cells(DataGrid_calls.Columns("CallLoggedDate").Index).Value, Date.Now())

            Dim timeSpan As TimeSpan
            Dim endDate As Date
            Dim h2 As String
            Dim strHours As String
            Dim strMinutes As String
            endDate = CType(DataGrid_calls.Rows(e.RowIndex).Cells(DataGrid_calls.Columns("CallLoggedDate").Index).Value, DateTime)

            ' The span is now minus the logged date, so a call logged 1 day, 3 hours and 30
            ' minutes ago gives Days 1, Hours 3, Minutes 30.
            timeSpan = startDate.Subtract(endDate)
            h2 = timeSpan.Days().ToString
            strHours = z_right(timeSpan.Hours(), 2)
            strMinutes = z_right(timeSpan.Minutes(), 2)
            If Val(h2) > 0 Then
                e.Value = h2 & " Days " & strHours & ":" & strMinutes
            Else : e.Value = "0 Days " & strHours & ":" & strMinutes
            End If
            ' Converts the span to hours. For the example above this is 1 × 24 + 3 + 30 / 60 =
            ' 27.5.
            Elapsed_Time = (CDbl(h2) * 24) + CDbl(strHours) + (CDbl(strMinutes) / 60)

            If Elapsed_Time > 0 Then
                BadSla = IsDBNull(DataGrid_calls.Rows(e.RowIndex).Cells(DataGrid_calls.Columns("slahours").Index).Value)
                If Not BadSla Then
                    ' This is the fraction of the SLA still left. For example, 27.5 hours against
                    ' 36 gives 1 − 0.764 = 0.236, which is amber (below 0.25). Against 24 hours it
                    ' is negative, which is red. An SLA of 0 gives negative infinity, so red as
                    ' well.
                    Rip_overdue = 1 - (Elapsed_Time / DataGrid_calls.Rows(e.RowIndex).Cells(DataGrid_calls.Columns("slahours").Index).Value)
                Else
                    ' A NULL SLA sets the fraction to 0, which the check below shows as red.
                    Rip_overdue = 0
                End If
                If Rip_overdue <= 0 Then
                    DataGrid_calls.Rows(e.RowIndex).Cells(DataGrid_calls.Columns("Traffic").Index).Value = RedImage
                ElseIf Rip_overdue < 0.25 Then
                    DataGrid_calls.Rows(e.RowIndex).Cells(DataGrid_calls.Columns("Traffic").Index).Value = AmberImage
                Else
                    DataGrid_calls.Rows(e.RowIndex).Cells(DataGrid_calls.Columns("Traffic").Index).Value = GreenImage
                End If

            Else
                ' A span of zero or less, such as a call logged less than a minute ago, is always
                ' green.
                DataGrid_calls.Rows(e.RowIndex).Cells(DataGrid_calls.Columns("Traffic").Index).Value = GreenImage
            End If
        End If
    End Sub
    Private Sub DataGrid_calls_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid_calls.MouseClick
        Dim MouseButton As MouseButtons = e.Button
        Select Case MouseButton
            Case MouseButtons.Right
        End Select
    End Sub
    ''' <summary>
    ''' Paints each unselected row's background in its severity colour across the visible columns.
    ''' Selected rows are left to the grid's own selection painting. Any error is written to the
    ''' console and the row is painted as the grid would paint it anyway.
    ''' </summary>
    Private Sub DataGrid_calls_RowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DataGrid_calls.RowPrePaint
        Try
            If (e.State And DataGridViewElementStates.Selected) = 0 Then
                Dim rowBrush As New SolidBrush(GetRowColour(sender, e.RowIndex))
                Dim rowBounds As Rectangle = GetRowBounds(sender, e.RowBounds)

                e.Graphics.FillRectangle(rowBrush, rowBounds)
                ' Mono's grid paints over the fill above, so the row's cells take its colour too and
                ' paint it as their background (a selected row keeps its selection colour).
                DataGrid_calls.Rows(e.RowIndex).DefaultCellStyle.BackColor = rowBrush.Color
                rowBrush.Dispose()

                ' The header is painted here. RowHeader is also left out of PaintParts, so the
                ' grid does not paint it a second time.
                e.PaintHeader(False)
                ' Background paints the cells in the row's colour set above.
                e.PaintParts = DataGridViewPaintParts.Background Or DataGridViewPaintParts.Border Or DataGridViewPaintParts.ContentBackground Or DataGridViewPaintParts.ContentForeground Or DataGridViewPaintParts.ErrorIcon Or DataGridViewPaintParts.Focus Or DataGridViewPaintParts.SelectionBackground
            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The width is the total width of the visible columns minus the horizontal scroll offset, plus
    ''' 1. For example, 800 and 100 give 701. The top and height are the row's own.
    ''' </summary>
    Private Function GetRowBounds(ByVal Grid As DataGridView, ByVal RowBounds As Rectangle) As Rectangle
        ' The X position is the RowHeadersWidthSizeMode value converted to an integer.
        Dim rect As New Rectangle(Grid.RowHeadersWidthSizeMode, RowBounds.Top, _
        Grid.Columns.GetColumnsWidth(DataGridViewElementStates.Visible) - _
        Grid.HorizontalScrollingOffset + 1, RowBounds.Height)
        Return rect
    End Function
    ''' <summary>
    ''' Scans every severity entry, and the last entry that matches decides the colour. No match
    ''' gives white. A colour ID outside 1 to 8 leaves the current value unchanged.
    ''' </summary>
    Private Function GetRowColour(ByVal Grid As DataGridView, ByVal rowIndex As Integer) As Color
        Dim Severity As Integer
        Dim i As Integer

        ' CInt fails on a NULL SeverityID. The resulting exception is caught in RowPrePaint.
        Severity = CInt(Grid.Rows(rowIndex).Cells("SeverityID").Value)
        CorrectColor = Drawing.Color.White

        For i = 1 To UBound(arraySeverityID)
            ' Example: with severities {_, 1, 2} and colours {_, 4, 1}, severity 2 matches at
            ' index 2, and colour ID 1 gives RedColor.
            If Not (arraySeverityID(i) <> Severity) Then
                Select Case arrayColourID(i)
                    Case 1
                        CorrectColor = RedColor
                    Case 2
                        CorrectColor = BlueColor
                    Case 3
                        CorrectColor = GreenColor
                    Case 4
                        CorrectColor = PlumbColor
                    Case 5
                        CorrectColor = YellowColor
                    Case 6
                        CorrectColor = OrangeColor
                    Case 7
                        CorrectColor = LightGreenColor
                    Case 8
                        CorrectColor = PurpleColor
                End Select
            End If
        Next
        Return CorrectColor
    End Function
#Region "Filter Call List with Toolbar"
    ''' <summary>
    ''' With no search text: a chosen analyst gives "CallAnalystID=&lt;id&gt;"; otherwise a chosen
    ''' group gives "CallGroupID=&lt;id&gt;"; otherwise the result is empty, which shows every call.
    ''' With text: each non-date column adds a clause, the clauses are joined with "or" inside
    ''' brackets, and the analyst and group conditions are appended. For each clause the filter is
    ''' also tried alone on CallsView, and a result button showing the column's count is added
    ''' whenever that count is above 0.
    ''' </summary>
    Private Function Construct_Filter()
        Dim AnalystID As String = ""
        Dim filter As String
        Dim Cnt As Integer
        Dim S As DataColumn
        Dim FieldValue As String
        Dim Temp As String = ""
        Dim GroupFilter As String = ""
        Dim Type As String = ""
        Dim AnalystFilter As String = ""

        ' Temp holds the group ID as a string. The check further down compares it with 0 through
        ' implicit conversion.
        If cboAnalyst.SelectedIndex <> -1 Then AnalystID = CType(cboAnalyst.SelectedItem, ExtendedValueDescriptionPair).Value
        If cboGroups.SelectedIndex <> -1 Then Temp = CType(cboGroups.SelectedItem, ExtendedValueDescriptionPair).Value
        If Filter_txt.Text <> "" Then
            ' Single quotes are doubled so the text stays inside the Like literal, and Like's own
            ' characters are bracketed.
            Dim FilterText As String = EscapeLikeText(Filter_txt.Text)
            If cboGroups.SelectedIndex <> 0 Then GroupFilter = " and callGroupID =" & Temp
            If cboAnalyst.SelectedIndex <> 0 Then AnalystFilter = " and callAnalystID =" & AnalystID
            filter = ""
            ' Removes the previous result buttons before new ones are added for this search.
            Clear_Command_buttons()
            For Each S In DsCalls.getcalls.Columns
                FieldValue = S.ColumnName.ToString
                Type = S.DataType.Name
                If Type <> "DateTime" Then
                    ' Numeric text is matched by equality on Int32 and Decimal columns and by Like
                    ' on the rest. Other text is matched only by Like, on non-numeric columns
                    ' only.
                    If IsNumeric(Filter_txt.Text) Then
                        If Type = "Int32" Or Type = "Decimal" Or Type = "DateTime" Then
                            If filter <> "" Then
                                filter = filter & " or "
                            Else
                                filter = "("
                            End If
                            filter = filter & FieldValue & " =" & NumericFilterText(Filter_txt.Text)
                            ' Each trial filter carries the analyst and group conditions, so the
                            ' button counts respect the combo choices. FilterCallList then
                            ' overwrites the trial filter with the combined one.
                            CallsView.RowFilter = FieldValue & " =" & NumericFilterText(Filter_txt.Text) & AnalystFilter & GroupFilter
                            Cnt = CallsView.Count
                            If Cnt > 0 Then
                                Selected_results.Items.Add(FieldValue & " (" & Str(Cnt) & ")")
                                Selected_results.Items(Selected_results.Items.Count - 1).Name = FieldValue
                            End If
                        Else
                            If filter <> "" Then
                                filter = filter & " or "
                            Else
                                filter = "("
                            End If
                            filter = filter & FieldValue & " Like '*" & FilterText & "*'"
                            CallsView.RowFilter = FieldValue & " Like '*" & FilterText & "*'" & AnalystFilter & GroupFilter
                            Cnt = CallsView.Count
                            If Cnt > 0 Then
                                Selected_results.Items.Add(FieldValue & " (" & Str(Cnt) & ")")
                                Selected_results.Items(Selected_results.Items.Count - 1).Name = FieldValue
                            End If
                        End If
                    Else
                        'a field that has text but the actually filter passed is not numeric
                        If Type <> "Int32" And Type <> "Decimal" And Type <> "DateTime" Then
                            If filter <> "" Then
                                filter = filter & " or "
                            Else
                                filter = "("
                            End If
                            filter = filter & FieldValue & " Like '*" & FilterText & "*'"
                            CallsView.RowFilter = FieldValue & " Like '*" & FilterText & "*'" & AnalystFilter & GroupFilter
                            Cnt = CallsView.Count
                            If Cnt > 0 Then
                                Selected_results.Items.Add(FieldValue & " (" & Str(Cnt) & ")")
                                Selected_results.Items(Selected_results.Items.Count - 1).Name = FieldValue
                            End If
                        End If
                    End If
                End If
            Next

            ' The list of alternatives is closed before the combo conditions, so those conditions
            ' apply to every alternative.
            filter = filter & ")" & AnalystFilter & GroupFilter
        Else
            If cboAnalyst.SelectedIndex <> 0 And cboAnalyst.SelectedIndex <> -1 Then
                filter = "CallAnalystID=" & AnalystID
            Else
                If Temp = 0 Then
                    filter = ""
                Else
                    filter = "CallGroupID=" & Temp
                End If
            End If
            Selected_results.Visible = False
        End If
        Return filter
    End Function
    ''' <summary>
    ''' Removes every result button except the first, the "All" button. Items(1) is disposed every
    ''' time, because disposing a ToolStripItem takes it out of the collection and the rest move
    ''' down. For example, four items means three passes, leaving one.
    ''' </summary>
    Private Sub Clear_Command_buttons()
        Dim cnt As Integer
        For cnt = 1 To Selected_results.Items.Count - 1 'Do Not Include 'All' Column
            Selected_results.Items(1).Dispose()
        Next
    End Sub
    Private Sub Filter_txt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Filter_txt.GotFocus
        Filter_txt.SelectAll()
    End Sub
    Private Sub Filter_txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Filter_txt.KeyPress
        ' An asterisk typed into the search box is discarded, because the Like patterns already
        ' wrap the text in asterisks. Enter (13) runs the filter.
        If e.KeyChar = "*" Then e.KeyChar = Chr(0)
        If Asc(e.KeyChar) = CInt("13") Then
            HourGlass(True)
            FilterCallList()
            HourGlass(False)
        End If
    End Sub
    ''' <summary>
    ''' Applies the filter built from the combos and the search text. The All button and the label
    ''' then show the resulting count, and the result strip is visible only while there is search
    ''' text.
    ''' </summary>
    Private Sub FilterCallList()
        CallsView.RowFilter = Construct_Filter()
        All_cmd.Text = "All (" & Str(CallsView.Count) & ")"
        If Filter_txt.Text = "" Then
            Selected_results.Visible = False
        Else
            If Selected_results.Visible = False Then
                Selected_results.Visible = True
            End If
        End If
        Count_lbl.Text = CallsView.Count & " calls"
    End Sub
    ''' <summary>
    ''' Emptying the search box reapplies the filter straight away, going back to the combo-only
    ''' filter.
    ''' </summary>
    Private Sub Filter_txt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Filter_txt.KeyUp
        If Filter_txt.Text = "" Then
            HourGlass(True)
            FilterCallList()
            HourGlass(False)
        End If
    End Sub
    Private Sub All_cmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles All_cmd.Click
        HourGlass(True)
        FilterCallList()
        HourGlass(False)
    End Sub
    ''' <summary>
    ''' Narrows the list to the single column named by the clicked result button, using the same
    ''' equality and Like rules as Construct_Filter. A name that matches no column leaves the filter
    ''' unchanged. Both combos must have a selected item, because both are cast and read with no
    ''' null check.
    ''' </summary>
    Private Sub Selected_results_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Selected_results.ItemClicked
        Dim cbSelectedAnal As String
        Dim Selected_Field As String
        Dim Temp As String = ""
        Dim Group As String
        Dim Type As String = ""
        Dim S As DataColumn
        Dim FieldValue As String
        Dim Analyst As String = ""
        Dim FilterText As String = EscapeLikeText(Filter_txt.Text)

        Group = CType(cboGroups.SelectedItem, ExtendedValueDescriptionPair).Value
        If cboGroups.SelectedIndex <> 0 Then Temp = " and callGroupID =" & Group
        cbSelectedAnal = CType(cboAnalyst.SelectedItem, ExtendedValueDescriptionPair).Value
        If cboAnalyst.SelectedIndex <> 0 Then
            Analyst = " and callAnalystID =" & cbSelectedAnal
        End If

        HourGlass(True)

        Selected_Field = e.ClickedItem.Name
        For Each S In DsCalls.getcalls.Columns
            FieldValue = S.ColumnName.ToString
            Type = S.DataType.Name
            If Selected_Field = FieldValue Then
                If Type <> "DateTime" Then
                    If IsNumeric(Filter_txt.Text) Then
                        If Type = "Int32" Or Type = "Decimal" Or Type = "DateTime" Then
                            CallsView.RowFilter = FieldValue & " =" & NumericFilterText(Filter_txt.Text) & Analyst & Temp
                        Else
                            CallsView.RowFilter = FieldValue & " Like '*" & FilterText & "*'" & Analyst & Temp
                        End If
                    Else
                        'a field that has text but the actually filter passed is not numeric
                        If Type <> "Int32" And Type <> "Decimal" And Type <> "DateTime" Then
                            CallsView.RowFilter = FieldValue & " Like '*" & FilterText & "*'" & Analyst & Temp
                        End If
                    End If
                End If
            End If
        Next

        Count_lbl.Text = CallsView.Count & " calls"
        HourGlass(False)
    End Sub
    Private Sub Filter_txt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Filter_txt.Click
        Filter_txt.SelectAll()
    End Sub
    Private Sub btnRunFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRunFilter.Click
        HourGlass(True)
        FilterCallList()
        HourGlass(False)
    End Sub
#End Region
    ''' <summary>
    ''' Opens the selected call through frmMain, from both the toolbar button and a double-click.
    ''' With no row selected, only the hourglass is toggled.
    ''' </summary>
    Private Sub Open_Call()
        HourGlass(True)
        If DataGrid_calls.SelectedRows.Count > 0 Then
            Dim CallID As Integer = DataGrid_calls.SelectedRows(0).Cells("paddedcallid").Value
            frmMain.Open_call(CallID, False)
        End If
        HourGlass(False)
    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Open_Call()
    End Sub

    Private Sub DataGrid_calls_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGrid_calls.CellMouseDoubleClick
        Open_Call()
    End Sub
End Class
