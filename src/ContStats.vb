''' <summary>
''' Counts help-desk calls over the date range in the two pickers, broken down by group, analyst,
''' issue group or issue, and lets the user drill from any count to the calls behind it. The
''' constructor loads every call once into one DataView. Load_Grid and Grid_Click then work only by
''' rewriting that view's RowFilter and reading Count. AllCallsGrid is bound to the same view, so it
''' always lists the rows of whichever filter ran last. The grid's count cells carry an ID and name
''' prefix written by Load_Grid, and the click handler parses that prefix back out, so the two must
''' agree on the layout.
''' </summary>
Public Class ContStats
    ''' <summary>
    ''' Every count and every drill-down list comes from this view; its RowFilter is overwritten
    ''' each time, so no method here can rely on a filter set earlier.
    ''' </summary>
    Dim CallsView As DataView
    ''' <summary>
    ''' Stays True until the Load handler has built the groups grid, so the groups option's
    ''' CheckedChanged does nothing before then.
    ''' </summary>
    Dim FirstLoad As Boolean = True
    ''' <summary>
    ''' The view must exist before Load runs, because Load_Grid sets its RowFilter straight away.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Me.Get_calls_allTableAdapter.Fill(Me.DSAllCalls.get_calls_all)
        CallsView = New DataView(Me.DSAllCalls.get_calls_all)
        AllCallsGrid.DataSource = CallsView

    End Sub
    ''' <summary>
    ''' FirstLoad is cleared only after this first build, so the groups option handler stays quiet
    ''' until the grid exists.
    ''' </summary>
    Private Sub frmStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Load_Grid(1)
        FirstLoad = False
    End Sub
    ''' <summary>
    ''' Type must be 1 to 4 (groups, analysts, issue groups, issues); any other value leaves rows as
    ''' Nothing and the loop throws. It fills the matching lookup table, adds an "All" row, then
    ''' adds one row per lookup row. Each row applies four filters to the in-memory calls, so counts
    ''' reflect the data as of the last fill in New or btnRefresh_Click.
    ''' </summary>
    Private Sub Load_Grid(ByVal Type As Integer)
        HourGlass(True)
        ' *************************************************************************** '
        ' - Get the Calls B/F between dates
        ' - Get the Calls closed today
        ' - Get the calls logged today
        ' *************************************************************************** '
        Dim intCallsOvernight As Integer
        Dim intCallsClosed As Integer
        Dim intCallsLogged As Integer
        Dim intCallsOpen As Integer
        Dim rowView As DataRow
        ' dates must be in here as mm/dd/yyyy'
        Dim datFrom As String = DateFrom.Value.ToString("MM/dd/yyyy")
        Dim datTo As String = DateTo.Value.ToString("MM/dd/yyyy")
        ' The upper bound is the day after DateTo because a date literal means midnight, e.g. a
        ' call closed at 14:00 on the DateTo day still passes "<= #next day#".
        Dim datToNext As String = DateAdd(DateInterval.Day, 1, DateTo.Value).ToString("MM/dd/yyyy")
        Dim sGroupID As String = ""
        Dim sClsGroupID As String = ""
        Dim sLgdGroupID As String = ""
        Dim sClosedGroupID As String = ""
        Dim sOpenGroupsID As String = ""
        Dim sGroupper As String = ""
        Dim sTypeID As String
        Dim sGroupName As String
        Dim rows As DataTable = Nothing
        ' Only rows are cleared and headers rewritten; even columns hold names and odd columns
        ' hold counts, the layout the click handler relies on.
        StatsGrid.Rows.Clear()
        ' These column names let one set of filter strings serve every breakdown: opening, closed,
        ' logged and end-of-period counts each filter on their own column, sOpenGroupsID names the
        ' display column and sGroupper the lookup key. For the issue breakdowns all four filter
        ' columns are the same.
        Select Case Type
            Case 1  ' Groups
                rows = DSUsers.Groups
                GroupsTableAdapter.Fill(Me.DSUsers.Groups)
                sGroupID = "CallGroupID"
                sClsGroupID = "CallClosureGroupID"
                sLgdGroupID = "CallLoggedGroupID"
                sClosedGroupID = "CallGroupID"
                sOpenGroupsID = "Group_Name"
                sGroupper = "Group_ID"
            Case 2 'Analysts
                UsersTableAdapter.Fill(Me.DSUsers.Users)
                rows = DSUsers.Users
                sGroupID = "CallAnalystID"
                sClsGroupID = "CallClosureAnalystID"
                sLgdGroupID = "CallLoggedAnalystID"
                sClosedGroupID = "CallAnalystID"
                sOpenGroupsID = "User_Name"
                sGroupper = "User_ID"
            Case 3 'Issue Groups
                Get_IssueGroupsTableAdapter.Fill(Me.DSIssues.Get_IssueGroups)
                rows = DSIssues.Get_IssueGroups
                sGroupID = "IssueGroupID"
                sClsGroupID = "IssueGroupID"
                sLgdGroupID = "IssueGroupID"
                sClosedGroupID = "IssueGroupID"
                sOpenGroupsID = "IssueGroupName"
                sGroupper = "IssueGroupID"
            Case 4 'Issues
                Get_IssuesTableAdapter.Fill(Me.DSIssues.Get_Issues)
                rows = DSIssues.Get_Issues
                sGroupID = "IssueID"
                sClsGroupID = "IssueID"
                sLgdGroupID = "IssueID"
                sClosedGroupID = "IssueID"
                sOpenGroupsID = "IssueName"
                sGroupper = "IssueID"
        End Select
        ' The opening count covers calls logged before DateFrom, so its header shows the day
        ' before.
        StatsGrid.Columns(0).HeaderText = "Calls open as at " & CStr(DateAdd(DateInterval.Day, -1, DateFrom.Value.Date))
        StatsGrid.Columns(2).HeaderText = "Calls closed between " & CStr(DateFrom.Value.Date) & " - " & CStr(DateTo.Value.Date)
        StatsGrid.Columns(4).HeaderText = "Calls logged between " & CStr(DateFrom.Value.Date) & " - " & CStr(DateTo.Value.Date)
        StatsGrid.Columns(6).HeaderText = "Calls open as at " & CStr(DateTo.Value.Date)

        ' Opening count: logged before DateFrom and either still open (StatusID above '0') or
        ' closed (StatusID '0') with a closure date inside the range.
        CallsView.RowFilter = "(StatusID >'0' and CallLoggedDate <#" & datFrom & "#) or (StatusID ='0' and CallLoggedDate <#" & datFrom & "# and (CallclosureDate>=#" & datFrom & "# and callclosuredate <=#" & datToNext & "#))"

        ' First the calls open @ the beginnning of the period
        intCallsOvernight = CallsView.Count
        ' Calls closed over the period
        CallsView.RowFilter = "StatusID ='0' and (CallclosureDate>=#" & datFrom & "# and callclosuredate <=#" & datToNext & "#)"
        intCallsClosed = CallsView.Count
        ' calls logged over the period
        CallsView.RowFilter = "CallLoggedDate >=#" & datFrom & "# and CallLoggedDate <=#" & datToNext & "#"
        intCallsLogged = CallsView.Count
        ' Calls open @ end of period
        CallsView.RowFilter = "(StatusID >'0' and CallLoggedDate <=#" & datToNext & "#)"
        intCallsOpen = CallsView.Count
        Dim sRow() As String
        ' Upper bound 7 gives eight elements, one per grid column.
        sRow = New String(7) {}
        ' The All row's count cells hold bare numbers without an ID prefix, which is why the click
        ' handler does not parse row 0.
        sRow(0) = "All"
        sRow(1) = Trim(Str(intCallsOvernight))
        sRow(2) = "All"
        sRow(3) = Trim(Str(intCallsClosed))
        sRow(4) = "All"
        sRow(5) = Trim(Str(intCallsLogged))
        sRow(6) = "All"
        sRow(7) = Trim(Str(intCallsOpen))
        StatsGrid.Rows.Add(sRow)
        For Each rowView In rows.Rows
            ' The key value is put between quotes in each filter, so the column is compared to it
            ' as text.
            sTypeID = CStr(rowView(sGroupper))
            CallsView.RowFilter = "(" & sGroupID & "='" & sTypeID & "' and (StatusID >'0' and CallLoggedDate <#" & datFrom & "#)) or (" & sGroupID & "='" & sTypeID & "' and (StatusID ='0' and CallLoggedDate <#" & datFrom & "# and (CallclosureDate>=#" & datFrom & "# and callclosuredate <=#" & datToNext & "#)))"

            ' First the calls open @ the beginnning of the period
            intCallsOvernight = CallsView.Count
            ' Calls closed over the period
            CallsView.RowFilter = sClsGroupID & "='" & sTypeID & "' and StatusID ='0' and (CallclosureDate>=#" & datFrom & "# and callclosuredate <=#" & datToNext & "#)"
            intCallsClosed = CallsView.Count
            ' calls logged over the period
            CallsView.RowFilter = sLgdGroupID & "='" & sTypeID & "' and (CallLoggedDate >=#" & datFrom & "# and CallLoggedDate <=#" & datToNext & "#)"
            intCallsLogged = CallsView.Count
            ' Calls open @ end of period
            CallsView.RowFilter = sClosedGroupID & "='" & sTypeID & "'" & " and (StatusID >'0' and CallLoggedDate <#" & datToNext & "#)"
            intCallsOpen = CallsView.Count

            ' The click handler reads a count cell's first three characters as the ID, so this
            ' prefix must be exactly three characters long.
            sTypeID = z_right(sTypeID, 3)
            sGroupName = CStr(rowView(sOpenGroupsID))
            sRow = New String(7) {}
            sRow(0) = sGroupName
            ' Example: ID "012", name "Support", count 4 gives "012Support", 50 spaces, "4".
            ' Substring(3, 30) then yields "Support" plus padding, trimmed back to the name. The
            ' first three characters convert to 12. The padding keeps the text at least 53
            ' characters long, so that substring never runs off the end. Names over 30 characters
            ' come back cut to 30.
            sRow(1) = sTypeID & sGroupName & Space(50) & Trim(Str(intCallsOvernight))
            sRow(2) = sGroupName
            sRow(3) = sTypeID & sGroupName & Space(50) & Trim(Str(intCallsClosed))
            sRow(4) = sGroupName
            sRow(5) = sTypeID & sGroupName & Space(50) & Trim(Str(intCallsLogged))
            sRow(6) = sGroupName
            sRow(7) = sTypeID & sGroupName & Space(50) & Trim(Str(intCallsOpen))
            StatsGrid.Rows.Add(sRow)
        Next
        HourGlass(False)
    End Sub

    ''' <summary>
    ''' Sets the filter that matches the clicked cell's row and column, so AllCallsGrid lists those
    ''' calls. It then writes a label from the filtered Count and swaps to the display panel. Only
    ''' columns 1, 3, 5 and 7 set a filter; the click handler sends no others. TypeID arrives as the
    ''' integer parsed from the cell, so a prefix "012" is compared as '12'.
    ''' </summary>
    Private Sub Grid_Click(ByVal type As Integer, ByVal intColumn As Integer, ByVal intRow As Integer, ByVal TypeID As String, ByVal TypeName As String)  ' Groups Form

        HourGlass(True)
        Dim datFrom As String = DateFrom.Value.ToString("MM/dd/yyyy")
        Dim datTo As String = DateTo.Value.ToString("MM/dd/yyyy")
        Dim datToNext As String = DateAdd(DateInterval.Day, 1, DateTo.Value).ToString("MM/dd/yyyy")
        Dim sGroupID As String = ""
        Dim sClsGroupID As String = ""
        Dim sLgdGroupID As String = ""
        Dim sClosedGroupID As String = ""
        Dim sOpenGroupsID As String = ""
        Dim sGroupper As String = ""
        Dim strFilter As String = ""
        Select Case type
            Case 1  ' Groups
                sGroupID = "CallGroupID"
                sClsGroupID = "CallClosureGroupID"
                sLgdGroupID = "CallLoggedGroupID"
                sClosedGroupID = "CallGroupID"
                sOpenGroupsID = "Group_Name"
                sGroupper = "Group_ID"
                strFilter = "group"
            Case 2 'Analysts
                sGroupID = "CallAnalystID"
                sClsGroupID = "CallClosureAnalystID"
                sLgdGroupID = "CallLoggedAnalystID"
                sClosedGroupID = "CallAnalystID"
                sOpenGroupsID = "User_Name"
                sGroupper = "User_ID"
                strFilter = "user"
            Case 3 'Issue Groups
                sGroupID = "IssueGroupID"
                sClsGroupID = "IssueGroupID"
                sLgdGroupID = "IssueGroupID"
                sClosedGroupID = "IssueGroupID"
                sOpenGroupsID = "IssueGroupName"
                sGroupper = "IssueGroupID"
                strFilter = "issue group"
            Case 4 'Issues
                sGroupID = "IssueID"
                sClsGroupID = "IssueID"
                sLgdGroupID = "IssueID"
                sClosedGroupID = "IssueID"
                sOpenGroupsID = "IssueName"
                sGroupper = "IssueID"
                strFilter = "issue"
        End Select

        ' Row 0 is the All row: filters are not narrowed and TypeID is ignored.
        If intRow = 0 Then
            Select Case intColumn
                Case 1
                    CallsView.RowFilter = "(StatusID >'0' and CallLoggedDate <#" & datFrom & "#) or (StatusID ='0' and CallLoggedDate <#" & datFrom & "# and (CallclosureDate>=#" & datFrom & "# and callclosuredate <=#" & datToNext & "#))"
                Case 3
                    ' Calls closed over the period
                    CallsView.RowFilter = "StatusID ='0' and (CallclosureDate>=#" & datFrom & "# and callclosuredate <=#" & datToNext & "#)"
                Case 5
                    '' calls logged over the period
                    CallsView.RowFilter = "CallLoggedDate >=#" & datFrom & "# and CallLoggedDate <=#" & datToNext & "#"
                Case 7
                    ' Calls open @ end of period
                    CallsView.RowFilter = "(StatusID >'0' and CallLoggedDate <#" & datToNext & "#)"
            End Select
        Else
            Select Case intColumn
                Case 1
                    CallsView.RowFilter = "(" & sGroupID & "='" & TypeID & "' and (StatusID >'0' and CallLoggedDate <#" & datFrom & "#)) or (" & sGroupID & "='" & TypeID & "' and (StatusID ='0' and CallLoggedDate <#" & datFrom & "# and (CallclosureDate>=#" & datFrom & "# and callclosuredate <=#" & datToNext & "#)))"
                Case 3
                    ' Calls closed over the period
                    CallsView.RowFilter = sClsGroupID & "='" & TypeID & "' and StatusID ='0' and (CallclosureDate>=#" & datFrom & "# and callclosuredate <=#" & datToNext & "#)"
                Case 5
                    '' calls logged over the period
                    CallsView.RowFilter = sLgdGroupID & "='" & TypeID & "' and (CallLoggedDate >=#" & datFrom & "# and CallLoggedDate <=#" & datToNext & "#)"
                Case 7
                    ' Calls open @ end of period
                    CallsView.RowFilter = sClosedGroupID & "='" & TypeID & "'" & " and (StatusID >'0' and CallLoggedDate <#" & datToNext & "#)"
            End Select
        End If

        ' The label count is read after filtering, so it equals the number of listed calls.
        ' strFilter gets an "s" appended, e.g. "for All issue groups".
        Select Case intColumn
            Case 1
                If intRow = 0 Then
                    lblFilter.Text = CallsView.Count.ToString & " calls open as at " & "(" & CStr(DateAdd(DateInterval.Day, -1, DateFrom.Value.Date)) & ")" & " for All " & strFilter & "s"
                Else
                    lblFilter.Text = CallsView.Count.ToString & " calls open as at " & "(" & CStr(DateAdd(DateInterval.Day, -1, DateFrom.Value.Date)) & ")" & " for " & TypeName
                End If
            Case 3
                If intRow = 0 Then
                    lblFilter.Text = CallsView.Count.ToString & " calls closed between " & "(" & CStr(DateFrom.Value.Date) & " - " & CStr(DateTo.Value.Date) & ")" & " for All " & strFilter & "s"
                Else
                    lblFilter.Text = CallsView.Count.ToString & " calls closed between " & "(" & CStr(DateFrom.Value.Date) & " - " & CStr(DateTo.Value.Date) & ")" & " for " & TypeName
                End If
            Case 5
                If intRow = 0 Then
                    lblFilter.Text = CallsView.Count.ToString & " calls logged between " & "(" & CStr(DateFrom.Value.Date) & " - " & CStr(DateTo.Value.Date) & ")" & " for All " & strFilter & "s"
                Else
                    lblFilter.Text = CallsView.Count.ToString & " calls logged between " & "(" & CStr(DateFrom.Value.Date) & " - " & CStr(DateTo.Value.Date) & ")" & " for " & TypeName
                End If
            Case 7
                If intRow = 0 Then
                    lblFilter.Text = CallsView.Count.ToString & " calls open as at " & "(" & CStr(DateTo.Value.Date) & ")" & " for All " & strFilter & "s"
                Else
                    lblFilter.Text = CallsView.Count.ToString & " calls open as at " & "(" & CStr(DateTo.Value.Date) & ")" & " and assigned to " & TypeName
                End If
        End Select

        ' Toolbar_back_Click undoes each of these six settings.
        pnlDisplay.Visible = True
        pnlMain.Visible = False
        Toolbar_back.Enabled = True
        Toolbar_opencall.Enabled = True
        mnuReassign.Enabled = True
        btnRefresh.Enabled = False
    End Sub

    ''' <summary>
    ''' A count cell holds the ID, the name, 50 spaces and the count, and the designer's MiddleRight
    ''' style shows only the count; Mono's button cell draws its text from the left whatever its
    ''' alignment, so the cell shows the count alone. Its Value stays whole for the click.
    ''' </summary>
    Private Sub StatsGrid_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles StatsGrid.CellFormatting
        ' With no space in the text, LastIndexOf returns -1 and the whole value is kept, e.g. the
        ' All row's "12" shows as "12". The count itself holds no space, so a name containing
        ' spaces does not affect what is shown.
        If TypeOf StatsGrid.Columns(e.ColumnIndex) Is DataGridViewButtonColumn AndAlso e.Value IsNot Nothing Then
            e.Value = CStr(e.Value).Substring(CStr(e.Value).LastIndexOf(" ") + 1)
            e.FormattingApplied = True
        End If
    End Sub

    ''' <summary>
    ''' Takes the clicked count from the first selected cell. It splits out the three-character ID
    ''' and the name written by Load_Grid, then calls Grid_Click with the type of the checked
    ''' option. For row 0, nTest stays 0 and sTestName stays empty; Grid_Click ignores both there.
    ''' </summary>
    Private Sub StatsGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StatsGrid.CellContentClick
        Dim sTemp As String
        Dim nTest As Integer
        Dim sTestName As String
        sTestName = ""
        ' Even columns are name cells and have no drill-down.
        If e.ColumnIndex = 0 Or e.ColumnIndex = 2 Or e.ColumnIndex = 4 Or e.ColumnIndex = 6 Then
            Exit Sub
        End If
        If e.RowIndex = 0 Then
        Else
            sTemp = CStr(StatsGrid.SelectedCells(0).Value)
            sTestName = Trim(sTemp.Substring(3, 30))
            sTemp = sTemp.Substring(0, 3)
            ' CInt throws if the first three characters are not numeric.
            nTest = CInt(sTemp)
        End If
        If optGroups.Checked Then
            Grid_Click(1, e.ColumnIndex, e.RowIndex, CStr(nTest), sTestName)
        ElseIf optAnalysts.Checked Then
            Grid_Click(2, e.ColumnIndex, e.RowIndex, CStr(nTest), sTestName)
        ElseIf optIssueGroups.Checked Then
            Grid_Click(3, e.ColumnIndex, e.RowIndex, CStr(nTest), sTestName)
        ElseIf optIssueDetails.Checked Then
            Grid_Click(4, e.ColumnIndex, e.RowIndex, CStr(nTest), sTestName)
        End If
    End Sub

    ''' <summary>
    ''' The FirstLoad check keeps this from building the grid before Load has built the groups grid
    ''' itself.
    ''' </summary>
    Private Sub optGroups_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optGroups.CheckedChanged
        If FirstLoad = True Then Exit Sub
        If optGroups.Checked = True Then Load_Grid(1)
    End Sub

    Private Sub optAnalysts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAnalysts.CheckedChanged
        If optAnalysts.Checked = True Then Load_Grid(2)
    End Sub

    Private Sub optIssueGroups_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optIssueGroups.CheckedChanged
        If optIssueGroups.Checked = True Then Load_Grid(3)
    End Sub

    Private Sub optIssueDetails_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optIssueDetails.CheckedChanged
        If optIssueDetails.Checked = True Then Load_Grid(4)
    End Sub

    ''' <summary>
    ''' Reloads the calls and replaces the view, which drops any drill-down filter, then rebinds
    ''' AllCallsGrid. It rebuilds the grid with the type of whichever option is checked.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' *** re-Initailise to current status grid
        HourGlass(True)
        Me.Get_calls_allTableAdapter.Fill(Me.DSAllCalls.get_calls_all)
        CallsView = New DataView(Me.DSAllCalls.get_calls_all)
        AllCallsGrid.DataSource = CallsView
        If optGroups.Checked Then
            Load_Grid(1)
        ElseIf optAnalysts.Checked Then
            Load_Grid(2)
        ElseIf optIssueGroups.Checked Then
            Load_Grid(3)
        ElseIf optIssueDetails.Checked Then
            Load_Grid(4)
        End If
        HourGlass(False)
    End Sub


    Private Sub Toolbar_opencall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_opencall.Click
        open_call()
    End Sub

    Private Sub AllCallsGrid_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles AllCallsGrid.CellContentDoubleClick
        open_call()
    End Sub

    ''' <summary>
    ''' Does nothing without a selected row. Otherwise it reads the first selected cell as an
    ''' integer call ID, so CInt throws if that cell is not numeric, and passes the ID to
    ''' frmMain.Open_call.
    ''' </summary>
    Private Sub open_call()
        If AllCallsGrid.SelectedRows.Count > 0 Then
            HourGlass(True)
            Dim intCallID As Integer = CInt(AllCallsGrid.SelectedCells(0).Value)
            My.Forms.frmMain.Open_call(intCallID, False)
            HourGlass(False)
        End If
    End Sub

    ''' <summary>
    ''' Returns to the counts panel and disables the call actions, which only apply to the
    ''' drill-down list.
    ''' </summary>
    Private Sub Toolbar_back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toolbar_back.Click
        pnlDisplay.Visible = False
        pnlMain.Visible = True
        btnRefresh.Enabled = True
        Toolbar_back.Enabled = False
        Toolbar_opencall.Enabled = False
        mnuReassign.Enabled = False
    End Sub

    ''' <summary>
    ''' These buttons only set the two pickers; nothing here rebuilds the grid, so counts change on
    ''' the next Refresh or option change.
    ''' </summary>
    Private Sub btnToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToday.Click
        DateFrom.Value = Date.Now
        DateTo.Value = Date.Now
    End Sub

    Private Sub btnYesterday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYesterday.Click
        DateFrom.Value = DateAdd(DateInterval.Day, -1, Date.Now)
        DateTo.Value = DateAdd(DateInterval.Day, -1, Date.Now)
    End Sub

    Private Sub btnThisWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThisWeek.Click
        ' "This week" is the last seven days back from now, not a calendar week.
        DateFrom.Value = DateAdd(DateInterval.Day, -7, Date.Now)
        DateTo.Value = Date.Now
    End Sub

    Private Sub btnLastWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLastWeek.Click
        ' "Last week" runs from 14 to 7 days ago; the month buttons use the same pattern with 30
        ' and 60 days.
        DateFrom.Value = DateAdd(DateInterval.Day, -14, Date.Now)
        DateTo.Value = DateAdd(DateInterval.Day, -7, Date.Now)
    End Sub

    Private Sub btnThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThisMonth.Click
        DateFrom.Value = DateAdd(DateInterval.Day, -30, Date.Now)
        DateTo.Value = Date.Now
    End Sub

    Private Sub btnLastMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLastMonth.Click
        DateFrom.Value = DateAdd(DateInterval.Day, -60, Date.Now)
        DateTo.Value = DateAdd(DateInterval.Day, -30, Date.Now)
    End Sub
End Class
