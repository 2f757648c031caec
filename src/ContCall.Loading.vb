Option Explicit On

Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.SqlServer
Imports Microsoft.SqlServer.Management.Smo
Imports Microsoft.SqlServer.Management.Common
Imports TD.SandDock
Imports System.Convert

Partial Public Class ContCall
    Inherits TD.SandDock.UserTabbedDocument

    Dim DSCallsCustom As New DataSet

#Region "Code for ticket"

    Public Sub New(ByVal callID As Integer, Optional ByVal NewCall As Boolean = False)

        FirstOpened = True

        NewNote = False

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mvarCallID = callID

        ' grab the Green Tick
        imgLoggedOn = My.Resources.LED_Square_Green
        imgNotLoggedOn = My.Resources.LED_Square_Red

        bNewCall = NewCall

        ' The data must be loaded before CallBindingSource.Current is read below.
        LoadData()
        Load_ReassignMenu()

        ' Status 0 means closed, so it is hidden from the choices on an open ticket. For a closed
        ' ticket the filter is cleared so its own status can still be shown.
        StatusBindingSource.Filter = "StatusID > 0"

        If bNewCall = False Then

            'check if call is closed
            If CallBindingSource.Current.Item("STATUSID") = 0 Then
                ' This call is closed, so disable all entry fields, and hide all access but to history and notes
                StatusBindingSource.Filter = ""
                ' For a closed ticket, elapsed time runs from logging to closure and stays fixed,
                ' and Timer1 is switched off.
                Me.txtElapsed.Text = DateDiff(DateInterval.Minute, CallBindingSource.Current.Item("CALLLOGGEDDATE"), CallBindingSource.Current.Item("CALLCLOSUREDATE"))
                ' Turns the minute count into days, hours and minutes. For example, 1500 minutes
                ' gives Days 1, Hours 1 and Minutes 0, each passed to z_right with width 2.
                Me.txtElapsed.Text = modFunctions.z_right(System.TimeSpan.FromMinutes(Val(Me.txtElapsed.Text)).Days, 2) & " Days " & modFunctions.z_right(System.TimeSpan.FromMinutes(Val(Me.txtElapsed.Text)).Hours, 2) & ":" & modFunctions.z_right(System.TimeSpan.FromMinutes(Val(Me.txtElapsed.Text)).Minutes, 2)
                Timer1.Enabled = False
                bDisableCall = True
            Else
                ' For an open ticket, elapsed time is measured up to the current moment.
                Me.txtElapsed.Text = DateDiff(DateInterval.Minute, CallBindingSource.Current.Item("CALLLOGGEDDATE"), Date.Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
                Me.txtElapsed.Text = modFunctions.z_right(System.TimeSpan.FromMinutes(Val(Me.txtElapsed.Text)).Days, 2) & " Days " & modFunctions.z_right(System.TimeSpan.FromMinutes(Val(Me.txtElapsed.Text)).Hours, 2) & ":" & modFunctions.z_right(System.TimeSpan.FromMinutes(Val(Me.txtElapsed.Text)).Minutes, 2)

                Dim Threshold As Double = DateDiff(DateInterval.Minute, CallBindingSource.Current.Item("CALLLOGGEDDATE"), Date.Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) / 60
                ' Fraction of the SLA still left. For example, 30 hours since logging against
                ' SLAHOURS of 24 gives 1 - 30/24 = -0.25, which counts as breached, while 12 hours
                ' gives 0.5. The hours come from the elapsed minutes, as in Timer1_Tick. The
                ' division is Double, so an SLAHOURS of 0 gives an infinite ratio instead of an
                ' error.
                Dim timecount As Double = 1 - (Threshold / Val(CallBindingSource.Current.Item("SLAHOURS")))

                If timecount <= 0 Then
                    ' The text is written only when the stored SLABREACHED value differs, but the
                    ' colour is always set to match the computed state.
                    If CallBindingSource.Current.Item("SLABREACHED").ToString = "SLA Breached" = False Then
                        Me.txtSLABreached.Text = "SLA Breached"
                    End If
                    Me.txtSLABreached.BackColor = modFunctions.RedColor
                Else
                    If CallBindingSource.Current.Item("SLABREACHED").ToString = "Within SLA" = False Then
                        Me.txtSLABreached.Text = "Within SLA"
                    End If
                    Me.txtSLABreached.BackColor = modFunctions.LightGreenColor
                End If
            End If

            ' The heading and description of an existing ticket cannot be typed over directly.
            Me.txtCallHeading.ReadOnly = True
            Me.txtCallDescription.ReadOnly = True

        End If

        ' bDisableCall is set True above only for a closed ticket, so open and new tickets stay
        ' editable.
        If bDisableCall = True Then
            Show_controls(False)
        Else
            Show_controls(True)
        End If

        Me.grpCallMain.Focus()
        Me.txtCallHeading.Select()
        Me.txtCallHeading.Focus()

    End Sub

    Private Sub Show_controls(ByVal bshow As Boolean)

        ' Panel1 is skipped so it stays enabled even on a locked ticket.
        For Each myControl As Control In Me.Controls
            If myControl.Name <> "Panel1" Then
                myControl.Enabled = bshow
                If myControl.Name = "pnlMainDetails" Then
                End If
            End If
        Next myControl

        ' then do the others manually
        Me.pnlMainDetails.Enabled = bshow
        ' The toolstrip, Cancel and the tabs stay enabled regardless, so a closed ticket can still
        ' be left, reopened and its history and notes read.
        Me.CallToolstrip.Enabled = True

        Me.cmdSaveCall.Enabled = bshow
        Me.cmdSaveClose.Enabled = bshow
        Me.cmdCloseCall.Enabled = bshow
        Me.mnuReassign.Enabled = bshow
        Me.btnPrintPreview.Enabled = bshow
        Me.btnEditCall.Enabled = bshow
        Me.cmdCustomer.Enabled = bshow
        Me.cmdCancel.Enabled = True

        ' Reopen is available only while the ticket is locked.
        If bshow = False Then
            Me.cmdReopenCall.Enabled = True
        Else
            Me.cmdReopenCall.Enabled = False
        End If

        ' files tab enables
        Me.pnlTabs.Enabled = True
        Me.btnAddNote.Enabled = bshow
        Me.btnEditnote.Enabled = bshow

        Me.ToolStrip1.Enabled = bshow

    End Sub

    Public Sub DataRefresh()
        LoadData()
    End Sub

    Private Sub LoadData()
        ' Constraints are off so the tables can be filled one at a time, possibly without their
        ' related rows, without raising constraint errors.
        DsCall.EnforceConstraints = False

        Me.GetCallTableAdapter.Fill(Me.DsCall.GetCall, CInt(mvarCallID))
        Me.GetCallNotesTableAdapter.Fill(Me.DsCall.GetCallNotes, CInt(mvarCallID))
        Me.Get_Severities_AllTableAdapter.Fill(Me.DsCall.Get_Severities_All)
        Me.AttachmentsTableAdapter.Fill(Me.DsCall.Attachments, CInt(mvarCallID))

        ' This needs the ticket row to exist, because an empty GetCall result fails here. The
        ' customer ID read here drives every customer-based fill below.
        Dim iCustid As Integer = Me.DsCall.GetCall.Rows(0).Item("CustomerID")
        Me.CustomerTableAdapter.FillByCustomerID(Me.DsCall.Customers, iCustid)
        Me.ContactsTableAdapter.FillByCustomerID(Me.DsCall.Contacts, iCustid)
        Me.ContactView = New DataView(DsCall.Contacts)
        Me.Get_calls_by_CustIDTableAdapter.Fill(Me.DsCall.Get_calls_by_CustID, iCustid)
        Me.Get_IssueGroupsTableAdapter.Fill(Me.DsCall.Get_IssueGroups)
        Me.Get_IssuesTableAdapter.Fill(Me.DsCall.Get_Issues)
        ' Under Mono a BindingSource over a relation of another BindingSource finds the relation only
        ' while the parent has rows, so the issue list is bound to it again once they are filled.
        Me.GetIssueGroupsGetIssuesBindingSource1.DataMember = ""
        Me.GetIssueGroupsGetIssuesBindingSource1.DataMember = "Get_IssueGroups_Get_Issues"
        Me.CallgroupsTableAdapter.Fill(Me.DsCall.Callgroups)

        Me.CallUsersTableAdapter.Fill(Me.DsCall.CallUsers)

        Me.StatusTableAdapter.Fill(Me.DsCall.Status)

        Me.LinksTableAdapter.Fill(Me.DsCall.Links, CInt(mvarCallID))

        ' Tab captions show row counts, so they are built only after all the fills.
        Me.AttachTab.TabText = "Attachments(" & Trim(Str(Me.AttachmentsBindingSource.Count)) & ")"

        Me.HistoryTab.TabText = "Call History(" & Trim(Str(Me.GetcallsbyCustIDBindingSource.Count)) & ")"
        Me.CallNotesTab.TabText = "Call Notes(" & Trim(Str(Me.CallNotesBindingSource.Count)) & ")"
        Me.Linktab.TabText = "Links(" & Trim(Str(Me.LinksBindingSource.Count)) & ")"
        Me.txtCallHeading.Select()
        Load_ReassignMenu()
    End Sub

#End Region

End Class
