''' <summary>
''' Lets the user pick a report from the Reports table, set filters for it, and open it with a
''' matching selection formula. Load fills the Reports list and every filter combo, each with an
''' "ALL" entry at index 0. btnNext and btnback switch between the report list and the parameter
''' panels, and btnNext chooses the panel from the binding position of the selected report. btnPrint
''' then builds the formula from whichever filters are set and passes the report file and formula to
''' frmMain.Open_ReportViewer. Date shortcut buttons, radio buttons and digit-only key filters keep
''' the parameter inputs consistent before printing.
''' </summary>
Public Class contReportBuilder

    ''' <summary>
    ''' Runs once when the form loads. It fills the Reports list and then each filter combo in turn.
    ''' Every combo gets an "ALL" item first, then one ValueDescriptionPair per row of its lookup
    ''' table, and then it is set to index 0. btnPrint relies on this layout, because it treats
    ''' index 0 as "no filter" for every combo.
    ''' </summary>
    Private Sub frmReportBuilder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oRow As DataRow
        Dim i As Integer = 0
        Me.btnPrint.Visible = False
        ' Constraint checking is switched off before the Reports table is filled, so the fill does
        ' not enforce the dataset's keys and constraints on the loaded rows.
        Me.DSReports.EnforceConstraints = False
        Me.ReportsTableAdapter.Fill(Me.DSReports.Reports)

        'FIll Report Parameters

        'Severities
        Me.cmbSeverity.Items.Add(New ValueDescriptionPair(0, "ALL"))
        ' The "ALL" item added just above must come before these rows, so that index 0 is always
        ' the no-filter entry and real severities start at index 1.
        Me.Get_Severities_AllTableAdapter.Fill(Me.DSCall.Get_Severities_All)
        For Each oRow In Me.DSCall.Get_Severities_All.Rows
            Me.cmbSeverity.Items.Add(New ValueDescriptionPair(oRow.Item("SEVERITY_ID"), oRow.Item("SEVERITY_NAME")))
        Next
        ' Index 0 selects "ALL", so a freshly loaded form adds no severity condition to the
        ' formula.
        Me.cmbSeverity.SelectedIndex = 0

        'Issue Groups
        Me.cmbIssueGroup.Items.Add(New ValueDescriptionPair(0, "ALL"))
        Me.Get_IssueGroupsTableAdapter.Fill(Me.DSCall.Get_IssueGroups)
        For Each oRow In Me.DSCall.Get_IssueGroups.Rows
            Me.cmbIssueGroup.Items.Add(New ValueDescriptionPair(oRow.Item("ISSUEGROUPID"), oRow.Item("ISSUEGROUPNAME")))
        Next
        Me.cmbIssueGroup.SelectedIndex = 0

        'Issues
        Me.cmbIssues.Items.Add(New ValueDescriptionPair(0, "ALL"))
        Me.Get_IssuesTableAdapter.Fill(Me.DSCall.Get_Issues)
        For Each oRow In Me.DSCall.Get_Issues.Rows
            Me.cmbIssues.Items.Add(New ValueDescriptionPair(oRow.Item("ISSUEID"), oRow.Item("ISSUENAME")))
        Next
        Me.cmbIssues.SelectedIndex = 0

        'Status
        Me.cmbStatus.Items.Add(New ValueDescriptionPair(0, "ALL"))
        Me.StatusTableAdapter.Fill(Me.DSCall.Status)
        For Each oRow In Me.DSCall.Status.Rows
            Me.cmbStatus.Items.Add(New ValueDescriptionPair(oRow.Item("STATUSID"), oRow.Item("STATUSNAME")))
        Next
        Me.cmbStatus.SelectedIndex = 0

        'SLAs
        Me.cmbSLA.Items.Add(New ValueDescriptionPair(0, "ALL"))
        Me.GetSLAsTableAdapter.Fill(Me.DSSLAConfig.GetSLAs)
        For Each oRow In Me.DSSLAConfig.GetSLAs.Rows
            Me.cmbSLA.Items.Add(New ValueDescriptionPair(oRow.Item("SLA_ID"), oRow.Item("SLA_NAME")))
        Next
        Me.cmbSLA.SelectedIndex = 0

        'Customer Groups
        Me.cmbCustGroup.Items.Add(New ValueDescriptionPair(0, "ALL"))
        Me.CustGroupsTableAdapter.Fill(Me.DSCustomer.CustGroups)
        For Each oRow In Me.DSCustomer.CustGroups.Rows
            Me.cmbCustGroup.Items.Add(New ValueDescriptionPair(oRow.Item("GROUPID"), oRow.Item("GROUPNAME")))
        Next
        Me.cmbCustGroup.SelectedIndex = 0

        'Call groups
        Me.cmbLoggingGroups.Items.Add(New ValueDescriptionPair(0, "ALL"))
        Me.cmbAssignedGroups.Items.Add(New ValueDescriptionPair(0, "ALL"))
        Me.cmbClosureGroups.Items.Add(New ValueDescriptionPair(0, "ALL"))
        ' A single fill of Callgroups feeds three combos: logging, assigned and closure group. All
        ' three therefore list the same groups in the same order, each after its own "ALL" entry.
        Me.CallgroupsTableAdapter.Fill(Me.DSCall.Callgroups)
        For Each oRow In Me.DSCall.Callgroups.Rows
            Me.cmbLoggingGroups.Items.Add(New ValueDescriptionPair(oRow.Item("GROUP_ID"), oRow.Item("GROUP_NAME")))
            Me.cmbAssignedGroups.Items.Add(New ValueDescriptionPair(oRow.Item("GROUP_ID"), oRow.Item("GROUP_NAME")))
            Me.cmbClosureGroups.Items.Add(New ValueDescriptionPair(oRow.Item("GROUP_ID"), oRow.Item("GROUP_NAME")))
        Next
        Me.cmbLoggingGroups.SelectedIndex = 0
        Me.cmbAssignedGroups.SelectedIndex = 0
        Me.cmbClosureGroups.SelectedIndex = 0

        'Call users
        Me.cmbLoggingUsers.Items.Add(New ValueDescriptionPair(0, "ALL"))
        Me.cmbAssignedUsers.Items.Add(New ValueDescriptionPair(0, "ALL"))
        Me.cmbClosureUsers.Items.Add(New ValueDescriptionPair(0, "ALL"))
        ' As with the groups, one CallUsers fill feeds the logging, assigned and closure user
        ' combos, so their indexes line up item for item.
        Me.CallUsersTableAdapter.Fill(Me.DSCall.CallUsers)
        For Each oRow In Me.DSCall.CallUsers.Rows
            Me.cmbLoggingUsers.Items.Add(New ValueDescriptionPair(oRow.Item("User_ID"), oRow.Item("User_name")))
            Me.cmbAssignedUsers.Items.Add(New ValueDescriptionPair(oRow.Item("User_ID"), oRow.Item("User_name")))
            Me.cmbClosureUsers.Items.Add(New ValueDescriptionPair(oRow.Item("User_ID"), oRow.Item("User_name")))
        Next
        Me.cmbLoggingUsers.SelectedIndex = 0
        Me.cmbAssignedUsers.SelectedIndex = 0
        Me.cmbClosureUsers.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Sets Enabled on each control directly in Me.Controls. Only the top-level collection is
    ''' walked, so nested controls follow their container's state rather than being set one by one.
    ''' btnPrint calls this with False before building the formula and with True after the viewer
    ''' call returns.
    ''' </summary>
    Private Sub EnableDisable_controls(ByVal onoff As Boolean)
        Dim c As Control
        For Each c In Me.Controls
            c.Enabled = onoff
        Next
    End Sub


    ''' <summary>
    ''' Only makes the GrpSave panel visible; nothing else in this class reads or hides it.
    ''' </summary>
    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        Me.GrpSave.Visible = True
    End Sub

    ''' <summary>
    ''' Ties the From/To labels and pickers to this radio button: checked enables them, unchecked
    ''' disables them. btnPrint adds a date condition only when this button is checked.
    ''' </summary>
    Private Sub optSelectedDates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSelectedDates.CheckedChanged
        If Me.optSelectedDates.Checked = True Then
            Me.lblfrom.Enabled = True
            Me.lblTo.Enabled = True
            Me.dateFrom.Enabled = True
            Me.DateTo.Enabled = True
        Else
            Me.lblfrom.Enabled = False
            Me.lblTo.Enabled = False
            Me.dateFrom.Enabled = False
            Me.DateTo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of optSelectedDates_CheckedChanged: when "all" dates is checked, the date inputs are
    ''' disabled, and when it is unchecked they are enabled again.
    ''' </summary>
    Private Sub optAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAll.CheckedChanged
        If Me.optAll.Checked = True Then
            Me.lblfrom.Enabled = False
            Me.lblTo.Enabled = False
            Me.dateFrom.Enabled = False
            Me.DateTo.Enabled = False
        Else
            Me.lblfrom.Enabled = True
            Me.lblTo.Enabled = True
            Me.dateFrom.Enabled = True
            Me.DateTo.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Lets only digits and backspace through. Setting e.Handled to True drops the key before it
    ''' reaches the text box, which keeps the ID text in a form that Val in btnPrint reads as a
    ''' whole number.
    ''' </summary>
    Private Sub txtCallID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCallID.KeyPress
        ' Backspace arrives as a KeyChar with code 8, which equals Keys.Back, so it returns early
        ' and leaves editing possible.
        If Asc(e.KeyChar) = Keys.Back Then Return
        ' Any character outside "0" to "9" is swallowed. For example, typing "12a" leaves "12" in
        ' the box.
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        Else
            Return
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-backspace filter, used for the customer ID on the call reports.
    ''' </summary>
    Private Sub txtCustomerID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustomerID.KeyPress
        If Asc(e.KeyChar) = Keys.Back Then Return
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        Else
            Return
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-backspace filter, used for the customer ID on the customer report.
    ''' </summary>
    Private Sub txtCustID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCustID.KeyPress
        If Asc(e.KeyChar) = Keys.Back Then Return
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        Else
            Return
        End If
    End Sub

    ''' <summary>
    ''' Date shortcut: both pickers are set to now. Only the date part reaches the formula, because
    ''' btnPrint formats the values as MM/dd/yyyy.
    ''' </summary>
    Private Sub btnToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToday.Click
        ' Checking this radio button fires optSelectedDates_CheckedChanged, which enables the
        ' pickers. The shortcut therefore works even when "all" dates was chosen before.
        optSelectedDates.Checked = True
        dateFrom.Value = Date.Now
        DateTo.Value = Date.Now
    End Sub

    Private Sub btnYesterday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYesterday.Click
        optSelectedDates.Checked = True
        ' Both ends are set to one day before now, so the report covers just yesterday.
        dateFrom.Value = DateAdd(DateInterval.Day, -1, Date.Now)
        DateTo.Value = DateAdd(DateInterval.Day, -1, Date.Now)
    End Sub

    Private Sub btnThisWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThisWeek.Click
        optSelectedDates.Checked = True
        ' This is a rolling seven-day window ending today, not a calendar week. If today is the
        ' 20th, From becomes the 13th and To the 20th.
        dateFrom.Value = DateAdd(DateInterval.Day, -7, Date.Now)
        DateTo.Value = Date.Now
    End Sub

    Private Sub btnLastWeek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLastWeek.Click
        optSelectedDates.Checked = True
        ' This covers the seven days before the "this week" window: From is now minus 14 days and
        ' To is now minus 7. If today is the 20th, the range runs from the 6th to the 13th.
        dateFrom.Value = DateAdd(DateInterval.Day, -14, Date.Now)
        DateTo.Value = DateAdd(DateInterval.Day, -7, Date.Now)
    End Sub

    Private Sub btnThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThisMonth.Click
        optSelectedDates.Checked = True
        ' This is a rolling 30-day window ending today, not a calendar month.
        dateFrom.Value = DateAdd(DateInterval.Day, -30, Date.Now)
        DateTo.Value = Date.Now
    End Sub

    Private Sub btnLastMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLastMonth.Click
        optSelectedDates.Checked = True
        ' This covers the 30 days before the "this month" window: From is now minus 60 days and To
        ' is now minus 30.
        dateFrom.Value = DateAdd(DateInterval.Day, -60, Date.Now)
        DateTo.Value = DateAdd(DateInterval.Day, -30, Date.Now)
    End Sub

    ''' <summary>
    ''' Moves from the report list to the parameter panel. The panel it shows depends on the binding
    ''' position of the selected report, not on the report's name.
    ''' </summary>
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Me.grpParameters.Visible = True
        Me.grpMain.Visible = False

        ' Position is the row index in the Reports binding, so the mapping below only holds while
        ' the rows keep their loaded order. Positions 0 to 7 get the call filters together with
        ' the dates and date shortcuts.
        Select Case Me.ReportsBindingSource.Position
            Case 0, 1, 2, 3, 4, 5, 6, 7
                Me.grpCall.Visible = True
                Me.btnToday.Enabled = True
                Me.btnYesterday.Enabled = True
                Me.btnThisWeek.Enabled = True
                Me.btnLastWeek.Enabled = True
                Me.btnThisMonth.Enabled = True
                Me.btnLastMonth.Enabled = True
                Me.GrpDates.Visible = True
            ' Position 8 shows the customer filters and hides the dates. Any other position hides
            ' the dates and shows neither filter group.
            Case 8
                Me.grpCustomer.Visible = True
                Me.GrpDates.Visible = False
            Case Else
                Me.GrpDates.Visible = False
        End Select


        ' Next is hidden and Back and Print are offered, so a report can only be printed from the
        ' parameter step.
        Me.btnNext.Visible = False
        Me.btnback.Enabled = True
        Me.btnPrint.Visible = True
    End Sub

    ''' <summary>
    ''' Restores the report-list step. It hides both filter groups and disables the date shortcuts,
    ''' so btnNext can show just the group it needs without hiding the other first.
    ''' </summary>
    Private Sub btnback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnback.Click
        Me.btnback.Enabled = False
        Me.btnNext.Visible = True
        Me.btnPrint.Visible = False
        Me.grpParameters.Visible = False
        Me.grpMain.Visible = True
        Me.grpCustomer.Visible = False
        Me.grpCall.Visible = False
        Me.btnToday.Enabled = False
        Me.btnYesterday.Enabled = False
        Me.btnThisWeek.Enabled = False
        Me.btnLastWeek.Enabled = False
        Me.btnThisMonth.Enabled = False
        Me.btnLastMonth.Enabled = False
    End Sub

    ''' <summary>
    ''' Builds a selection formula from the on-screen filters and opens the chosen report with it.
    ''' The report's file name chooses which block below runs: five call reports use fields from
    ''' get_calls_all, two use get_calls, and rptCustSum uses customers. Any other file name opens
    ''' with an empty formula. Each condition is added with " and " once the formula is non-empty,
    ''' so the filters are always combined with AND.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        HourGlass(True)
        Dim selection_formula As String = ""
        Dim report_name As String

        ' Controls stay disabled while the formula is built and the viewer is opened, and are
        ' enabled again at the end.
        EnableDisable_controls(False)

        'Set the selection formula based on the parameters on screen
        report_name = Me.ReportsBindingSource.Current.item("ReportRealName")
        ' Call reports built on get_calls_all: dates, IDs and every call combo can each add one
        ' condition.
        If report_name = "rptCallSum.rpt" Or report_name = "rptCallLoggedUsers.rpt" Or report_name = "rptCallIssueDetails.rpt" Or report_name = "rptCallIssueGroups.rpt" Or report_name = "rptClosure.rpt" Then
            If Me.optSelectedDates.Checked = True Then
                ' The end date is moved one day later because the literal has no time. A call
                ' logged during the afternoon of the To day is still below midnight of the next
                ' day, so the To day counts in full. The invariant culture keeps the literal
                ' month-first on any machine locale.
                selection_formula = "{get_calls_all;1.CallLoggedDate} >=#" & Me.dateFrom.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and {get_calls_all;1.CallLoggedDate} <=#" & DateAdd(DateInterval.Day, 1, Me.DateTo.Value).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            End If

            If Trim(Me.txtCallID.Text) <> "" Then
                If selection_formula = "" Then
                    ' Val reads the leading number and Str writes it back with a leading space for
                    ' positive values, which Trim removes. For example, "0042" becomes 42, then "
                    ' 42", then "42".
                    selection_formula = "{get_calls_all;1.callID} = " & Trim(Str(Val(Me.txtCallID.Text)))
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.callID} = " & Trim(Str(Val(Me.txtCallID.Text)))
                End If
            End If

            If Trim(Me.txtCustomerID.Text) <> "" Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls_all;1.customerID} = " & Trim(Str(Val(Me.txtCustomerID.Text)))
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.customerID} = " & Trim(Str(Val(Me.txtCustomerID.Text)))
                End If
            End If

            ' Index 0 is the "ALL" entry added in Load, so only a real selection adds a condition.
            If Me.cmbStatus.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    ' The selected pair's Value is concatenated unquoted, as a numeric comparison.
                    selection_formula = "{get_calls_all;1.statusID} = " & CType(Me.cmbStatus.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.statusID} = " & CType(Me.cmbStatus.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbSeverity.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls_all;1.severityID} = " & CType(Me.cmbSeverity.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.severityID} = " & CType(Me.cmbSeverity.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbIssueGroup.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls_all;1.issuegroupID} = " & CType(Me.cmbIssueGroup.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.issuegroupID} = " & CType(Me.cmbIssueGroup.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbIssues.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls_all;1.issueID} = " & CType(Me.cmbIssues.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.issueID} = " & CType(Me.cmbIssues.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbLoggingGroups.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls_all;1.CallLoggedGroupID} = " & CType(Me.cmbLoggingGroups.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.CallLoggedGroupID} = " & CType(Me.cmbLoggingGroups.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbLoggingUsers.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls_all;1.CallLoggedAnalystID} = " & CType(Me.cmbLoggingUsers.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.CallLoggedAnalystID} = " & CType(Me.cmbLoggingUsers.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbAssignedGroups.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls_all;1.CallGroupID} = " & CType(Me.cmbAssignedGroups.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.CallGroupID} = " & CType(Me.cmbAssignedGroups.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbAssignedUsers.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls_all;1.CallAnalystID} = " & CType(Me.cmbAssignedUsers.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.CallAnalystID} = " & CType(Me.cmbAssignedUsers.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbClosureGroups.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls_all;1.CallClosureGroupID} = " & CType(Me.cmbClosureGroups.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.CallClosureGroupID} = " & CType(Me.cmbClosureGroups.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbClosureUsers.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls_all;1.CallClosureAnalystID} = " & CType(Me.cmbClosureUsers.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls_all;1.CallClosureAnalystID} = " & CType(Me.cmbClosureUsers.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

        End If

        ' Same set of conditions as the block above, but every field is prefixed get_calls for
        ' these two reports.
        If report_name = "rptCallAssignedUsers.rpt" Or report_name = "rptCallAssignedGroups.rpt" Then
            If Me.optSelectedDates.Checked = True Then
                ' Uses the same next-day end bound and invariant month-first format as the
                ' get_calls_all branch.
                selection_formula = "{get_calls;1.CallLoggedDate} >=#" & Me.dateFrom.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# and {get_calls;1.CallLoggedDate} <=#" & DateAdd(DateInterval.Day, 1, Me.DateTo.Value).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#"
            End If

            If Trim(Me.txtCallID.Text) <> "" Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.callID} = " & Trim(Str(Val(Me.txtCallID.Text)))
                Else
                    selection_formula = selection_formula & " and {get_calls;1.callID} = " & Trim(Str(Val(Me.txtCallID.Text)))
                End If
            End If

            If Trim(Me.txtCustomerID.Text) <> "" Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.customerID} = " & Trim(Str(Val(Me.txtCustomerID.Text)))
                Else
                    selection_formula = selection_formula & " and {get_calls;1.customerID} = " & Trim(Str(Val(Me.txtCustomerID.Text)))
                End If
            End If

            If Me.cmbStatus.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.statusID} = " & CType(Me.cmbStatus.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls;1.statusID} = " & CType(Me.cmbStatus.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbSeverity.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.severityID} = " & CType(Me.cmbSeverity.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls;1.severityID} = " & CType(Me.cmbSeverity.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbIssueGroup.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.issuegroupID} = " & CType(Me.cmbIssueGroup.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls;1.issuegroupID} = " & CType(Me.cmbIssueGroup.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbIssues.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.issueID} = " & CType(Me.cmbIssues.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls;1.issueID} = " & CType(Me.cmbIssues.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbLoggingGroups.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.CallLoggedGroupID} = " & CType(Me.cmbLoggingGroups.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls;1.CallLoggedGroupID} = " & CType(Me.cmbLoggingGroups.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbLoggingUsers.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.CallLoggedAnalystID} = " & CType(Me.cmbLoggingUsers.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls;1.CallLoggedAnalystID} = " & CType(Me.cmbLoggingUsers.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbAssignedGroups.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.CallGroupID} = " & CType(Me.cmbAssignedGroups.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls;1.CallGroupID} = " & CType(Me.cmbAssignedGroups.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbAssignedUsers.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.CallAnalystID} = " & CType(Me.cmbAssignedUsers.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls;1.CallAnalystID} = " & CType(Me.cmbAssignedUsers.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbClosureGroups.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.CallClosureGroupID} = " & CType(Me.cmbClosureGroups.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls;1.CallClosureGroupID} = " & CType(Me.cmbClosureGroups.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbClosureUsers.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{get_calls;1.CallClosureAnalystID} = " & CType(Me.cmbClosureUsers.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {get_calls;1.CallClosureAnalystID} = " & CType(Me.cmbClosureUsers.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

        End If

        ' Customer report: only the customer ID, name, SLA and customer group inputs apply here.
        ' The call filters and dates are ignored.
        If report_name = "rptCustSum.rpt" Then
            ' The formula always starts with the DeleteMarked condition, so each customer filter
            ' below is appended with " and ".
            selection_formula = "{customers.DeleteMarked} <> 1"

            If Trim(Me.txtCustID.Text) <> "" Then
                If selection_formula = "" Then
                    selection_formula = "{customers.custID} = " & Trim(Str(Val(Me.txtCustID.Text)))
                Else
                    selection_formula = selection_formula & " and {customers.custID} = " & Trim(Str(Val(Me.txtCustID.Text)))
                End If
            End If

            If Trim(Me.txtCustomerName.Text) <> "" Then
                If selection_formula = "" Then
                    ' The name is wrapped in * wildcards for a contains-match, and single quotes
                    ' are doubled so a name such as O'Neil stays inside the quoted literal.
                    selection_formula = "{customers.customerName} Like '*" & Replace(Trim(Me.txtCustomerName.Text), "'", "''") & "*'"
                Else
                    selection_formula = selection_formula & " and {customers.customerName} Like '*" & Replace(Trim(Me.txtCustomerName.Text), "'", "''") & "*'"
                End If
            End If

            If Me.cmbSLA.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{customers.SLA_ID} = " & CType(Me.cmbSLA.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {customers.SLA_ID} = " & CType(Me.cmbSLA.SelectedItem, ValueDescriptionPair).Value
                End If
            End If

            If Me.cmbCustGroup.SelectedIndex <> 0 Then
                If selection_formula = "" Then
                    selection_formula = "{customers.GroupID} = " & CType(Me.cmbCustGroup.SelectedItem, ValueDescriptionPair).Value
                Else
                    selection_formula = selection_formula & " and {customers.GroupID} = " & CType(Me.cmbCustGroup.SelectedItem, ValueDescriptionPair).Value
                End If
            End If
        End If

        ' The report file is expected in a Reports folder beside the executable. The formula goes
        ' in the second argument and the third argument is passed empty.
        frmMain.Open_ReportViewer(Application.StartupPath & "\Reports\" & report_name, selection_formula, "")

        ' Runs only after Open_ReportViewer returns. It resets the hourglass and re-enables the
        ' controls disabled at the start of btnPrint_Click.
        HourGlass(False)
        EnableDisable_controls(True)
    End Sub

    ''' <summary>
    ''' Closes the form without building a formula or opening any report.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
