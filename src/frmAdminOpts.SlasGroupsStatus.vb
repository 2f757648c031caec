' Holds the admin form's handlers for SLA setup, customer groups, ticket statuses and a
' digits-only port box. Adding an SLA finds the highest SLA_ID in SLACONFIG, takes the next number
' and writes one GetSLATimes_IDs row for each severity. Adding and editing both hide SLA_Summary,
' show SLASetup_frame and fill the grids with that SLA's rows. Update saves them and switches
' back. Groups and statuses follow the same pattern of InputBox, adapter Insert or Update, then
' Fill, and they refuse to change their protected ids.
Imports System.Data.OleDb
Imports System.Data.sqlclient
Imports TD.SandDock
Imports System.Security.Cryptography
Imports System.data.sql
Imports System.web.Mail
Imports System.ServiceProcess
Imports System.Web
Imports System.Object

Partial Public Class frmAdminOpts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes the new SLA id as the largest existing SLA_ID plus one. For example, stored ids 1,
    ''' 2 and 5 give 6, and an empty SLACONFIG gives 1. It then writes one row per severity, opens
    ''' the setup panel on the new id and focuses the name box.
    ''' </summary>
    Private Sub cmdAddSla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddSla.Click
        Dim con As New SqlConnection(My.Settings.Database1ConnectionString)
        Dim cmd As New SqlCommand
        Dim reader2 As SqlDataReader
        Dim nextSLAid As Integer
        nextSLAid = 0
        ' Every SLACONFIG row is read so the loop can keep the running maximum of SLA_ID.
        cmd.CommandText = "SELECT * FROM SLACONFIG"
        cmd.CommandType = CommandType.Text
        cmd.Connection = con
        Dim reader As SqlDataReader
        con.Open()
        reader = cmd.ExecuteReader
        Dim ID As String
        While reader.Read
            If nextSLAid < reader("SLA_ID") Then
                nextSLAid = reader("SLA_ID")
            End If
        End While
        ' The reader and connection are closed here because the same command and connection run
        ' the SEVERITIES query next. A connection cannot start a second reader while one is still
        ' open on it.
        reader.Close()
        con.Close()
        nextSLAid = nextSLAid + 1

        'get all severities and add a new record in getSLATimes_IDs for each severity
        cmd.CommandText = "SELECT * FROM SEVERITIES"
        cmd.CommandType = CommandType.Text
        cmd.Connection = con
        con.Open()
        reader2 = cmd.ExecuteReader

        While reader2.Read
            ID = reader2("Severity_ID")
            ' Each severity gets its own row, and all of them share nextSLAid. Three severities
            ' therefore produce three "New SLA" rows with the same id, each dated with the current
            ' time.
            Me.GetSLATimes_IDsTableAdapter.Insert_SLAs(nextSLAid, "New SLA", "", CInt(ID), 0, Now, Now)
        End While
        reader2.Close()
        con.Close()

        ' This commits any pending edit in the binding source before Update pushes the
        ' GetSLATimes_IDs table's changes.
        Me.GetSLATimesIDsBindingSource.EndEdit()
        Me.GetSLATimes_IDsTableAdapter.Update(Me.DSSLAConfig.GetSLATimes_IDs)
        ' These lines swap from the summary to the setup panel and open the grid for editing.
        ' Columns 0 and 1 stay locked, so only the later columns can be typed into.
        ' cmdEditSLA_Click_1 repeats the same steps.
        SLA_Summary.Visible = False
        SLASetup_frame.Visible = True
        SLA_grid.ReadOnly = False
        SLA_grid.Columns(0).ReadOnly = True
        SLA_grid.Columns(1).ReadOnly = True

        SLA_grid.CellBorderStyle = DataGridViewCellBorderStyle.Single
        ' Both grids are filled using nextSLAid as the parameter, so they show the rows for the
        ' SLA just created.
        Me.GetSLATimes_IDsTableAdapter.Fill(Me.DSSLAConfig.GetSLATimes_IDs, nextSLAid)
        Me.GetSeverityTimesTableAdapter.Fill(Me.DSSLAConfig.GetSeverityTimes, nextSLAid)
        Me.GetSLAsTableAdapter.Fill(Me.DSSLAConfig.GetSLAs)
        ' After the refill, this moves the SLA binding to the last row so the bound fields show
        ' that row.
        Me.GetSLAsBindingSource.MoveLast()
        ' Both boxes receive the full current date and time, converted to text.
        txtDate.Text = System.DateTime.Now
        txtTime.Text = System.DateTime.Now
        txtName.Focus()
    End Sub

    ''' <summary>
    ''' EndEdit comes before each Update so that a cell still being edited is included in the save.
    ''' The SLA list is then rebuilt and refilled before returning to the summary panel.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click

        Me.GetSLAsBindingSource.EndEdit()
        Me.GetSLAsTableAdapter.Update(Me.DSSLAConfig.GetSLAs)
        Me.GetSeverityTimesBindingSource.EndEdit()
        Me.GetSeverityTimesTableAdapter.Update(Me.DSSLAConfig.GetSeverityTimes)
        Load_list()
        Me.GetSLAsTableAdapter.Fill(Me.DSSLAConfig.GetSLAs)

        SLA_Summary.Visible = True
        SLASetup_frame.Visible = False
    End Sub

    ''' <summary>
    ''' The SLA_ID comes from the row at GetSLAsBindingSource's current position. That id filters
    ''' both the times grid and the severity-times grid.
    ''' </summary>
    Private Sub cmdEditSLA_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditSLA.Click
        SLA_Summary.Visible = False
        SLASetup_frame.Visible = True
        SLA_grid.ReadOnly = False
        SLA_grid.Columns(0).ReadOnly = True
        SLA_grid.Columns(1).ReadOnly = True

        SLA_grid.CellBorderStyle = DataGridViewCellBorderStyle.Single
        Me.GetSLATimes_IDsTableAdapter.Fill(Me.DSSLAConfig.GetSLATimes_IDs, GetSLAsBindingSource.Current.item("SLA_ID"))
        Me.GetSeverityTimesTableAdapter.Fill(Me.DSSLAConfig.GetSeverityTimes, GetSLAsBindingSource.Current.item("SLA_ID"))
    End Sub

    ''' <summary>
    ''' Only the panels are swapped here. Nothing is saved or rolled back.
    ''' </summary>
    Private Sub cmdCancelSLA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelSLA.Click
        SLA_Summary.Visible = True
        SLASetup_frame.Visible = False

    End Sub

    ''' <summary>
    ''' Column 0 of the selected row holds the SLA id. SLA 1 is refused, and any other id is deleted
    ''' in the database, after which the table and list are reloaded.
    ''' </summary>
    Private Sub cmdDeleteSLA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteSLA.Click
        If Me.SLAGrid.SelectedRows.Count = 0 Then Exit Sub
        If Me.SLAGrid.SelectedRows(0).Cells(0).Value <> 1 Then
            Me.GetSLAsTableAdapter.Delete(Me.SLAGrid.SelectedRows(0).Cells(0).Value)
            Me.GetSLAsTableAdapter.Fill(Me.DSSLAConfig.GetSLAs)
            Load_list()
        Else
            MsgBox("Cannot remove this SLA please try again!", MsgBoxStyle.Exclamation, "Cannot Remove")

        End If

    End Sub

    ''' <summary>
    ''' This repeats the check-and-delete of btnDeleteStatus_Click, and status ids 0 and 1 are
    ''' protected.
    ''' </summary>
    Private Sub cmdRemoveStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not Me.StatusBindingSource.Current Is Nothing Then
            If (Me.StatusBindingSource.Current.item("STATUSID") <> 0 And Me.StatusBindingSource.Current.item("STATUSID") <> 1) Then

                ' Delete receives both the id and the name, taken from the Status row at
                ' LstStatus's selected index.
                Me.StatusTableAdapter.Delete(CInt(Me.DSCustomers.Status.Rows(LstStatus.SelectedIndex).Item("StatusID")), CStr(Me.DSCustomers.Status.Rows(LstStatus.SelectedIndex).Item("statusName")))
                Me.StatusTableAdapter.Fill(Me.DSCustomers.Status)
            Else
                MsgBox("Cannot remove this status please try again!", MsgBoxStyle.Exclamation, "Cannot Remove")
            End If
        End If

    End Sub

    ''' <summary>
    ''' This follows the same steps as btnAddStatus_Click.
    ''' </summary>
    Private Sub cmdAddStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim NewStatus As String = ""
        ' InputBox returns an empty string when Cancel is pressed, so a cancelled prompt and a
        ' blank entry both skip the insert.
        NewStatus = InputBox("Please enter the value to be added to the status name list", "Add Status Name", "")
        If NewStatus <> "" Then
            ' Insert writes the new status straight away. The Fill reloads the table so the new
            ' row appears, and MoveLast then selects the last row.
            Me.StatusTableAdapter.Insert(NewStatus)
            Me.StatusTableAdapter.Update(Me.DSCustomers.Status)
            Me.StatusTableAdapter.Fill(Me.DSCustomers.Status)
            Me.StatusBindingSource.MoveLast()
        End If
    End Sub


    ''' <summary>
    ''' Column 2 must hold a number. "12" and "1.5" pass, while "abc" is rejected. An emptied cell
    ''' also fails, because IsNumeric("") is False. Setting e.Cancel keeps focus in the cell until
    ''' the value is valid.
    ''' </summary>
    Private Sub SLATimes_Grid_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles SLATimes_Grid.CellValidating

        If e.ColumnIndex = 2 Then
            If IsNumeric(e.FormattedValue) = False Then
                MsgBox("Please enter a numeric value!", MsgBoxStyle.Exclamation, "Enter Numeric")
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' SLA_grid applies the same numeric rule to its column 2.
    ''' </summary>
    Private Sub SLA_grid_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles SLA_grid.CellValidating

        If e.ColumnIndex = 2 Then
            If IsNumeric(e.FormattedValue) = False Then
                MsgBox("Please enter a numeric value!", MsgBoxStyle.Exclamation, "Enter Numeric")
                e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The entered name is inserted as a new customer group, then the table is reloaded and the
    ''' last row is selected.
    ''' </summary>
    Private Sub btnAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddGroup.Click
        Dim NewGroup As String = ""
        NewGroup = InputBox("Please enter the value to be added to the customer group list", "Add Customer Group", "")
        If NewGroup <> "" Then
            Me.CustGroupsTableAdapter.Insert(NewGroup, "")
            Me.CustGroupsTableAdapter.Update(Me.DSCustomers.CustGroups)
            Me.CustGroupsTableAdapter.Fill(Me.DSCustomers.CustGroups)
            Me.CustGroupsBindingSource.MoveLast()
        End If
    End Sub

    ''' <summary>
    ''' Group 1 is the default and cannot be deleted. The row to delete is chosen by lstGroups'
    ''' selected index, and both its GroupID and GroupName are passed to Delete.
    ''' </summary>
    Private Sub btnDeleteGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteGroup.Click
        If Not Me.CustGroupsBindingSource.Current Is Nothing Then
            If Me.CustGroupsBindingSource.Current.item("GROUPID") <> 1 Then
                Me.CustGroupsTableAdapter.Delete(CInt(Me.DSCustomers.CustGroups.Rows(lstGroups.SelectedIndex).Item("GroupID")), CStr(Me.DSCustomers.CustGroups.Rows(lstGroups.SelectedIndex).Item("GroupName")))
                Me.CustGroupsTableAdapter.Fill(Me.DSCustomers.CustGroups)
            Else
                MsgBox("Cannot remove this customer group as it is a default!", MsgBoxStyle.Exclamation, "Cannot Remove")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Group 1 cannot be renamed. If the prompt is cancelled or left blank, the old name is kept,
    ''' but EndEdit and Update still run.
    ''' </summary>
    Private Sub btnEditGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditGroup.Click
        If Not Me.CustGroupsBindingSource.Current Is Nothing Then
            If Me.CustGroupsBindingSource.Current.item("GROUPID") <> 1 Then
                Dim NewGroup As String
                NewGroup = ""
                NewGroup = CType(Me.CustGroupsBindingSource.Current, DataRowView)("GROUPNAME").ToString()
                NewGroup = InputBox("Enter new group name", "Group Name", NewGroup)
                If NewGroup <> "" Then
                    ' Setting the field on the current DataRowView changes the row in
                    ' DSCustomers.CustGroups, so Update finds it as modified.
                    Me.CustGroupsBindingSource.Current.Item("GROUPNAME") = NewGroup
                End If

                ' EndEdit commits the pending edit so that Update sees it, and the selection stays
                ' on the same row.
                Me.CustGroupsBindingSource.EndEdit()
                Me.CustGroupsTableAdapter.Update(Me.DSCustomers.CustGroups)
            Else
                MsgBox("Cannot edit this customer group as it is a default!", MsgBoxStyle.Exclamation, "Cannot Edit")
            End If
        End If
    End Sub

    ''' <summary>
    ''' A new status name is inserted, the table is refilled and the last row is selected. A blank
    ''' or cancelled prompt does nothing.
    ''' </summary>
    Private Sub btnAddStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddStatus.Click
        Dim NewStatus As String = ""
        NewStatus = InputBox("Please enter the value to be added to the status name list", "Add Status Name", "")
        If NewStatus <> "" Then
            Me.StatusTableAdapter.Insert(NewStatus)
            Me.StatusTableAdapter.Update(Me.DSCustomers.Status)
            Me.StatusTableAdapter.Fill(Me.DSCustomers.Status)
            Me.StatusBindingSource.MoveLast()
        End If

    End Sub

    ''' <summary>
    ''' Statuses 0 and 1 are protected. Any other current status is deleted by the id and name read
    ''' from the row at LstStatus's selected index.
    ''' </summary>
    Private Sub btnDeleteStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteStatus.Click
        If Not Me.StatusBindingSource.Current Is Nothing Then
            If Me.StatusBindingSource.Current.item("STATUSID") <> 0 And Me.StatusBindingSource.Current.item("STATUSID") <> 1 Then
                Me.StatusTableAdapter.Delete(CInt(Me.DSCustomers.Status.Rows(LstStatus.SelectedIndex).Item("StatusID")), CStr(Me.DSCustomers.Status.Rows(LstStatus.SelectedIndex).Item("statusName")))
                Me.StatusTableAdapter.Fill(Me.DSCustomers.Status)
            Else
                MsgBox("Cannot remove this status please try again!", MsgBoxStyle.Exclamation, "Cannot Remove")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Renames the current status unless its id is 0 or 1. A blank or cancelled prompt leaves the
    ''' name as it was before Update runs.
    ''' </summary>
    Private Sub btnEditStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditStatus.Click
        If Not Me.StatusBindingSource.Current Is Nothing Then
            Dim NewStatus As String = ""
            If Me.StatusBindingSource.Current.item("STATUSID") <> 0 And Me.StatusBindingSource.Current.item("STATUSID") <> 1 Then
                NewStatus = CType(Me.StatusBindingSource.Current, DataRowView)("STATUSNAME").ToString()
                NewStatus = InputBox("Enter new status name", "Status Name", NewStatus)
                If NewStatus <> "" Then
                    Me.StatusBindingSource.Current.Item("STATUSNAME") = NewStatus
                End If
                ' EndEdit commits the edit to the underlying row before Update, as
                ' in the group edit.
                Me.StatusBindingSource.EndEdit()

                Me.StatusTableAdapter.Update(Me.DSCustomers.Status)
            Else
                MsgBox("Cannot edit this status please try again!", MsgBoxStyle.Exclamation, "Cannot Edit")

            End If
        End If
    End Sub
    Private Sub TabbedDocument5_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles TabbedDocument5.Closing

    End Sub

    ''' <summary>
    ''' Backspace, character code 8, is let through first. Any other key outside "0" to "9" is
    ''' swallowed by setting Handled, so typing "8a0" leaves "80".
    ''' </summary>
    Private Sub txtPort_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPort.KeyPress
        If Asc(e.KeyChar) = 8 Then Exit Sub
        If e.KeyChar < "0"c Or e.KeyChar > "9"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPort_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPort.TextChanged

    End Sub
End Class
