' Maintains the admin options for custom field definitions and their dropdown values, customer
' groups, issue groups and issues, user groups and users, and product groups and product details.
' The issue, user and product areas share one pattern: a CurrentChanged handler on the group
' binding source filters the child binding source to the selected group's ID and enables or
' disables the edit buttons. Button handlers then either change the bound DataRowView and push it
' through the table adapter's Update, or call Insert or Delete on the adapter directly and re-Fill
' the table. New issues, users and product details are inserted first to obtain an ID, then opened
' in a modal detail form, and the child table is refilled afterwards so the grid shows what the
' dialog saved. The custom field and dropdown tables live on frmMain's dataset and adapters, and
' cmdOK saves users, groups and custom fields, writes the email settings and replaces frmMain's
' Email object.
Partial Public Class frmAdminOpts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows only the custom field definitions for the chosen form. Only an Integer selected value
    ''' acts: DBNull or a value of any other type leaves the filter unchanged. Because And does not
    ''' short-circuit, both tests always run, which is harmless here since TypeOf on DBNull is
    ''' simply False.
    ''' </summary>
    Private Sub cmbCustomFieldFormChooser_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCustomFieldFormChooser.SelectedIndexChanged
        If IsDBNull(cmbCustomFieldFormChooser.SelectedValue) = False And TypeOf cmbCustomFieldFormChooser.SelectedValue Is Integer Then
            ' Value 1 selects the call form's fields and 0 the customer form's fields; any other
            ' integer matches no Case and keeps the previous filter.
            Select Case cmbCustomFieldFormChooser.SelectedValue
                Case 1
                    CustomerCustomsBindingSource.Filter = "FormName = 'ContCall'"
                Case 0
                    CustomerCustomsBindingSource.Filter = "FormName = 'ContCustomer'"
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Commits and saves the custom field definitions through frmMain's adapter, so the change
    ''' lands in the dataset that frmMain also uses, then closes this form. It is called from cmdOK
    ''' after the users and groups have been saved.
    ''' </summary>
    Private Sub SaveCustomerCustoms()
        ' Without EndEdit, a value still being edited in a bound control stays pending on the row
        ' and Update would not send it.
        CustomerCustomsBindingSource.EndEdit()
        frmMain.CustomFieldsTableAdapter1.Update(frmMain.DsCustomFields1.CustomFields)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Field type 1 is the only type that uses the dropdown editor in Panel6. For any other type,
    ''' or a non-Integer selection, the panel is disabled and the values list is emptied with the
    ''' filter "1 = 2", which no row can match.
    ''' </summary>
    Private Sub cmbCustomFieldType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCustomFieldType.SelectedIndexChanged
        If IsDBNull(cmbCustomFieldType.SelectedValue) = False And TypeOf cmbCustomFieldType.SelectedValue Is Integer Then
            If cmbCustomFieldType.SelectedValue = 1 Then

                Panel6.Enabled = True
                Dim idOfDropdown As Integer
                ' A field with no DROPDOWN_ID has no value list yet, so the list is emptied rather
                ' than filtered.
                If IsDBNull(CustomerCustomsBindingSource.Current.item("DROPDOWN_ID")) Then
                    CustomDropDownValuesBindingSource.Filter = "1 = 2"
                Else
                    idOfDropdown = CustomerCustomsBindingSource.Current.item("DROPDOWN_ID")
                    ' For example, DROPDOWN_ID 7 gives the filter "DROPDOWN_ID = 7", showing only
                    ' that field's values.
                    CustomDropDownValuesBindingSource.Filter = "DROPDOWN_ID = " & idOfDropdown
                End If

            Else
                Panel6.Enabled = False
                CustomDropDownValuesBindingSource.Filter = "1 = 2"
            End If
        Else
            Panel6.Enabled = False
            CustomDropDownValuesBindingSource.Filter = "1 = 2"
        End If
    End Sub

    ''' <summary>
    ''' Prompts for a customer group name. InputBox returns an empty string on Cancel, so Cancel and
    ''' blank input both do nothing. Insert writes the row straight to the database with an empty
    ''' second value, Update sends any changes pending in the dataset, and Fill reloads the table so
    ''' the new row and its database values appear before MoveLast moves to the last row.
    ''' </summary>
    Private Sub cmdAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'adds a new Customer Group name to the list (and calls the procedure that will insert into the table!)
        Dim NewGroup As String = ""
        NewGroup = InputBox("Please enter the value to be added to the customer group list", "Add Customer Group")
        If NewGroup <> "" Then
            Me.CustGroupsTableAdapter.Insert(NewGroup, "")
            CustGroupsTableAdapter.Update(DSCustomers.CustGroups)
            CustGroupsTableAdapter.Fill(DSCustomers.CustGroups)
            CustGroupsBindingSource.MoveLast()
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected customer group unless its GROUPID is 1, which is kept as the default.
    ''' Delete is given the GroupID and GroupName from the dataset row at lstGroups' selected index,
    ''' and the table is then refilled to drop the row from the list.
    ''' </summary>
    Private Sub cmdRemoeGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'remove customer group from table Customer Groups
        If CustGroupsBindingSource.Current Is Nothing Then
            'no group selected

        Else
            If CustGroupsBindingSource.Current("GROUPID") <> 1 Then

                CustGroupsTableAdapter.Delete(Me.DSCustomers.CustGroups.Rows(lstGroups.SelectedIndex)("GroupID"), Me.DSCustomers.CustGroups.Rows(lstGroups.SelectedIndex)("GroupName"))
                CustGroupsTableAdapter.Fill(DSCustomers.CustGroups)
            Else
                MsgBox("Cannot remove this customer group as it is a default!", MsgBoxStyle.Exclamation, "Cannot Remove")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads issue groups and then issues. Adding a group calls this so both lists reflect the
    ''' database.
    ''' </summary>
    Private Sub IssueGroupsLoadData()
        Get_IssueGroupsTableAdapter.Fill(DsIssues.Get_IssueGroups)
        Get_IssuesTableAdapter.Fill(DsIssues.Get_Issues)

    End Sub

    ''' <summary>
    ''' Shows only the issues of the selected group. Group 1 is the default: its issues are listed,
    ''' but the issue buttons and the group edit and delete buttons are disabled, so it cannot be
    ''' changed here. For example, group 4 gives the filter "ISSUEGROUPID = 4" and enables all five
    ''' buttons.
    ''' </summary>
    Private Sub IssueGroupsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IssueGroupsBindingSource.CurrentChanged
        If IssueGroupsBindingSource.Current Is Nothing Then
            'return
        Else
            Dim groupID As Integer
            groupID = IssueGroupsBindingSource.Current("ISSUEGROUPID")
            If groupID = 1 Then
                IssuesBindingSource.Filter = "ISSUEGROUPID = " & groupID.ToString
                cmdAddIssue.Enabled = False
                cmdEditIssue.Enabled = False
                cmdDeleteIssue.Enabled = False
                cmdEditIssueGroup.Enabled = False
                cmdDeleteIssueGroup.Enabled = False
            Else
                IssuesBindingSource.Filter = "ISSUEGROUPID = " & groupID.ToString
                cmdAddIssue.Enabled = True
                cmdEditIssue.Enabled = True
                cmdDeleteIssue.Enabled = True
                cmdEditIssueGroup.Enabled = True
                cmdDeleteIssueGroup.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renames the selected issue group. The input box is pre-filled with the current name, and an
    ''' empty result, including Cancel, leaves the name unchanged.
    ''' </summary>
    Private Sub cmdEditIssueGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditIssueGroup.Click
        If IssueGroupsBindingSource.Current Is Nothing Then
            'return
        Else
            Dim NewName As String
            NewName = CType(IssueGroupsBindingSource.Current, DataRowView).Item("issueGroupName").ToString()
            NewName = InputBox("Enter new group name", "Group Name", NewName)
            If NewName <> "" Then
                CType(IssueGroupsBindingSource.Current, DataRowView).Item("issueGroupName") = NewName
            End If
            ' Moving the position away and back makes the bound controls re-read the current row
            ' and show the new name. The first row has no previous row, so -1 is used instead of
            ' Position - 1.
            If IssueGroupsBindingSource.Position = 0 Then
                IssueGroupsBindingSource.Position = -1
                IssueGroupsBindingSource.Position = 0
            Else
                IssueGroupsBindingSource.Position = IssueGroupsBindingSource.Position - 1
                IssueGroupsBindingSource.Position = IssueGroupsBindingSource.Position + 1
            End If
            cmbIssueGroups.Refresh()

            'actually save the change
            Get_IssueGroupsTableAdapter.Update(DsIssues.Get_IssueGroups)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected issue group when it is not the default group 1 and holds no issues.
    ''' </summary>
    Private Sub cmdDeleteIssueGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteIssueGroup.Click
        If IssueGroupsBindingSource.Current Is Nothing Then
            'return
        Else
            If IssueGroupsBindingSource.Current("IssueGroupID") <> 1 Then
                ' IssuesBindingSource is filtered to this group by
                ' IssueGroupsBindingSource_CurrentChanged, so Count is this group's issue count.
                ' For example, 3 gives the message "contains 3 Issues".
                If IssuesBindingSource.Count > 0 Then
                    MsgBox("The group """ + IssueGroupsBindingSource.Current("issueGroupName").ToString + """ contains " & IssuesBindingSource.Count & " Issues. Please move these issues to another group before deleting this group.", MsgBoxStyle.Exclamation, "Remove Group")
                Else
                    ' Delete only marks the row as deleted in the dataset; the Update below sends
                    ' the DELETE to the database.
                    CType(IssueGroupsBindingSource.Current, DataRowView).Delete()
                    cmbIssueGroups.Refresh()

                    'actually save the change
                    Get_IssueGroupsTableAdapter.Update(DsIssues.Get_IssueGroups)
                End If
            Else
                MsgBox("Cannot remove this issue group, as it is a default!", MsgBoxStyle.Exclamation, "Cannot Remove")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds an issue group, with "New Group" offered as the default name. The row is inserted
    ''' straight into the database, so both tables are reloaded before MoveLast moves to the last
    ''' group.
    ''' </summary>
    Private Sub cmdAddIssueGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddIssueGroup.Click
        Dim str As String
        str = InputBox("Enter new issue group name", "Group Name", "New Group")
        If str <> "" Then
            Get_IssueGroupsTableAdapter.Insert(str)
            IssueGroupsLoadData()
            IssueGroupsBindingSource.MoveLast()
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected issue in frmIssueDetails, passing its IssueID, the group table, the
    ''' selected group and False to mark an existing issue. Issues are refilled after the dialog
    ''' closes, whatever its result, so any changes saved by the dialog show in the list.
    ''' </summary>
    Private Sub OpenIssueDetails()
        Dim dlg As frmIssueDetails
        If IssuesBindingSource.Current Is Nothing Then
            'return
        Else
            dlg = New frmIssueDetails(IssuesBindingSource.Current("IssueID"), DsIssues.Get_IssueGroups, cmbIssueGroups.SelectedValue, False)
            dlg.ShowDialog()
            Get_IssuesTableAdapter.Fill(DsIssues.Get_Issues)
        End If
    End Sub

    ''' <summary>
    ''' Creates an empty issue in the group selected in cmbIssueGroups and opens it for editing.
    ''' Nothing happens when no group is selected.
    ''' </summary>
    Private Sub CreateNewIssue()
        Dim NewGroupID As Integer
        If cmbIssueGroups.SelectedValue Is Nothing Then
            'return
        Else
            Dim dlg As frmIssueDetails
            ' The value returned by InsertIssue goes where OpenIssueDetails passes the issue's ID,
            ' and True marks the issue as new for the dialog.
            NewGroupID = Get_IssuesTableAdapter.InsertIssue(cmbIssueGroups.SelectedValue, "")
            dlg = New frmIssueDetails(NewGroupID, DsIssues.Get_IssueGroups, cmbIssueGroups.SelectedValue, True)
            dlg.ShowDialog()
            Get_IssuesTableAdapter.Fill(DsIssues.Get_Issues)
        End If
    End Sub

    Private Sub cmdAddIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddIssue.Click
        CreateNewIssue()
    End Sub

    Private Sub cmdEditIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditIssue.Click
        OpenIssueDetails()
    End Sub

    ''' <summary>
    ''' Deletes the selected issue unless its IssueID is 1, which is kept as the default. The
    ''' late-bound delete marks the DataRowView deleted, and Update writes the deletion.
    ''' </summary>
    Private Sub cmdDeleteIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteIssue.Click
        If IssuesBindingSource.Current Is Nothing Then
            'return
        Else
            If IssuesBindingSource.Current("IssueID") <> 1 Then
                IssuesBindingSource.Current.delete()
                'actually save the change
                Get_IssuesTableAdapter.Update(DsIssues.Get_Issues)
            Else
                MsgBox("Cannot remove this issue, as it is a default!", MsgBoxStyle.Exclamation, "Cannot Remove")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prepares the users area; at present it only loads the data.
    ''' </summary>
    Private Sub UsersSetup()
        UsersLoadData()
    End Sub

    ''' <summary>
    ''' Fills groups before users and shows the connected-user count returned by the adapter's
    ''' GetNumberOfConnectedUsers query.
    ''' </summary>
    Private Sub UsersLoadData()
        GroupsTableAdapter.Fill(DSUsers.Groups)
        UsersTableAdapter.Fill(DSUsers.Users)
        lblNumUsers.Text = UsersTableAdapter.GetNumberOfConnectedUsers.ToString
    End Sub

    ''' <summary>
    ''' Filters the user list to the selected group. GROUP_ID 0 clears the filter so every user is
    ''' listed, and it disables group edit and delete. For example, GROUP_ID 3 gives the filter
    ''' "GROUP_ID = 3" and enables both buttons.
    ''' </summary>
    Private Sub GroupsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupsBindingSource.CurrentChanged
        If GroupsBindingSource.Current Is Nothing Then
            'return
        Else
            Dim groupID As Integer
            groupID = GroupsBindingSource.Current("GROUP_ID")
            If groupID = 0 Then
                UsersBindingSource.Filter = ""
                btnEditUserGroup.Enabled = False
                btnDeleteUserGroup.Enabled = False
            Else
                UsersBindingSource.Filter = "GROUP_ID = " & groupID.ToString
                btnEditUserGroup.Enabled = True
                btnDeleteUserGroup.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Renames the selected user group. An empty result from the input box leaves the name as it
    ''' was.
    ''' </summary>
    Private Sub btnEditUserGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditUserGroup.Click
        If GroupsBindingSource.Current Is Nothing Then
            'return
        Else
            Dim NewName As String
            NewName = CType(GroupsBindingSource.Current, DataRowView).Item("GROUP_NAME").ToString()
            NewName = InputBox("Enter new group name", "Group Name", NewName)
            If NewName <> "" Then
                CType(GroupsBindingSource.Current, DataRowView).Item("GROUP_NAME") = NewName
            End If
            ' Moving away and back makes the bound controls redisplay the new name; at the first
            ' row, -1 stands in for the previous position.
            If GroupsBindingSource.Position = 0 Then
                GroupsBindingSource.Position = -1
                GroupsBindingSource.Position = 0
            Else
                GroupsBindingSource.Position = GroupsBindingSource.Position - 1
                GroupsBindingSource.Position = GroupsBindingSource.Position + 1
            End If
            cmbGroups.Refresh()

            'actually save the change
            GroupsBindingSource.EndEdit()
            GroupsTableAdapter.Update(DSUsers.Groups)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected user group unless its GROUP_ID is 1 or it still has users.
    ''' </summary>
    Private Sub btnDeleteUserGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteUserGroup.Click
        If GroupsBindingSource.Current Is Nothing Then
            'return
        Else
            If GroupsBindingSource.Current("GROUP_ID") <> 1 Then
                ' UsersBindingSource is filtered to this group by
                ' GroupsBindingSource_CurrentChanged, so Count is the number of users in the
                ' group.
                If UsersBindingSource.Count > 0 Then
                    MsgBox("The group """ + GroupsBindingSource.Current("GROUP_NAME").ToString + """ contains " & UsersBindingSource.Count & " users. Please move these users to another group before deleting this group.", MsgBoxStyle.Exclamation, "Remove Group")
                Else
                    ' The row is marked deleted here and removed from the database by the Update
                    ' below.
                    CType(GroupsBindingSource.Current, DataRowView).Delete()
                    cmbGroups.Refresh()

                    'actually save the change
                    GroupsTableAdapter.Update(DSUsers.Groups)
                End If
            Else
                MsgBox("Cannot remove this group please try again!", MsgBoxStyle.Exclamation, "Cannot Remove")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Adds a user group with "New Group" as the default name. The row is inserted straight into
    ''' the database, so UsersLoadData reloads groups and users before MoveLast moves to the last
    ''' group.
    ''' </summary>
    Private Sub btnNewUserGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewUserGroup.Click
        Dim str As String
        str = InputBox("Enter new group name", "Group Name", "New Group")
        If str <> "" Then
            GroupsTableAdapter.Insert(str)
            UsersLoadData()
            GroupsBindingSource.MoveLast()
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected user in frmUserDetails with False to mark an existing user, then refills
    ''' users so edits saved by the dialog appear.
    ''' </summary>
    Private Sub OpenUserDetails()
        Dim dlg As frmUserDetails
        If UsersBindingSource.Current Is Nothing Then
            'return
        Else
            dlg = New frmUserDetails(UsersBindingSource.Current("USER_ID"), DSUsers.Groups, False)
            dlg.ShowDialog()
            UsersTableAdapter.Fill(DSUsers.Users)
        End If

    End Sub

    ''' <summary>
    ''' Creates a user in the group selected in cmbGroups; AddNewUser returns the new user's ID. The
    ''' ID is then opened in frmUserDetails with True to mark it new, and users are refilled when
    ''' the dialog closes.
    ''' </summary>
    Private Sub CreateNewUser()
        Dim NewUserID As Integer
        Dim dlg As frmUserDetails
        NewUserID = UsersTableAdapter.AddNewUser(cmbGroups.SelectedValue)
        dlg = New frmUserDetails(NewUserID, DSUsers.Groups, True)
        dlg.ShowDialog()
        UsersTableAdapter.Fill(DSUsers.Users)
    End Sub

    Private Sub btnEditUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditUser.Click
        OpenUserDetails()
    End Sub

    ''' <summary>
    ''' Double-clicking the grid does the same as the edit button.
    ''' </summary>
    Private Sub UsersGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UsersGrid.DoubleClick
        OpenUserDetails()
    End Sub

    ''' <summary>
    ''' Saves pending group and user changes. HasChanges skips both Update calls when nothing is
    ''' pending, and groups are sent before users.
    ''' </summary>
    Private Sub SaveUsersGroups()
        If DSUsers.HasChanges Then
            GroupsTableAdapter.Update(DSUsers.Groups)
            UsersTableAdapter.Update(DSUsers.Users)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected user unless its USER_ID is 1. The row is marked deleted and then
    ''' written at once through Update.
    ''' </summary>
    Private Sub btnDeleteUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteUser.Click
        If UsersBindingSource.Current Is Nothing Then
            'return
        Else
            If UsersBindingSource.Current("USER_ID") <> 1 Then

                UsersBindingSource.Current.delete()

                UsersTableAdapter.Update(DSUsers.Users)
            Else
                MsgBox("Cannot remove this user please try again!", MsgBoxStyle.Exclamation, "Cannot Remove")
            End If
        End If
    End Sub

    Private Sub btnAddUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddUser.Click
        CreateNewUser()
    End Sub

    ''' <summary>
    ''' Saves in this order: users and groups, then custom fields, then the email settings. The
    ''' email values are taken from the form's controls.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SaveUsersGroups()
        SaveCustomerCustoms()

        EmailSettingsTableAdapter.Update(1, chkUseEmail.Checked, txtSMTPServer.Text, txtPort.Text, txtusername.Text, txtpassword.Text, chkUseCredentials.Checked, txtReplyToAddress.Text)
        ' Rebuilds frmMain's Email object from the same controls so the new settings apply at
        ' once. Its argument order differs from the Update call: here the port comes after the
        ' password.
        frmMain.mvarEmail = New Email(chkUseEmail.Checked, txtSMTPServer.Text, chkUseCredentials.Checked, txtusername.Text, txtpassword.Text, txtPort.Text, txtReplyToAddress.Text)
        Me.Close()

    End Sub

    ''' <summary>
    ''' Removes the selected dropdown value and saves it at once through frmMain's adapter, so the
    ''' shared table frmMain uses loses the row as well.
    ''' </summary>
    Private Sub btnRemoveDropDownValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveDropDownValue.Click
        'remove drop down value from table
        If CustomDropDownValuesBindingSource.Current Is Nothing Then
            'cant delete nothing
        Else
            CType(CustomDropDownValuesBindingSource.Current, DataRowView).Delete()
            frmMain.DropDownValuesTableAdapter1.Update(frmMain.DsCustomFields1.DropDownValues)
        End If
    End Sub

    ''' <summary>
    ''' Adds a value to the current custom field's dropdown list under its DROPDOWN_ID, passing the
    ''' entered text for both value arguments. frmMain's table is refilled so the filtered list
    ''' shows the new value.
    ''' </summary>
    Private Sub btnAddDropDownValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddDropDownValue.Click
        'add drop down values for custom fields on the customer form
        Dim NewDropdownValue As String = ""
        NewDropdownValue = InputBox("Please enter the value to be added to the drop down list", "Add Dropdown Value")
        If NewDropdownValue <> "" Then
            frmMain.DropDownValuesTableAdapter1.NewDropDownValue(CustomerCustomsBindingSource.Current("DROPDOWN_ID"), NewDropdownValue, NewDropdownValue)
            frmMain.DropDownValuesTableAdapter1.Fill(frmMain.DsCustomFields1.DropDownValues)
        End If
    End Sub

    ''' <summary>
    ''' Adds a product group inserted straight into the database, reloads product details and
    ''' groups, then moves to the last group.
    ''' </summary>
    Private Sub cmdAddProdGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddProdGroup.Click
        Dim str As String
        str = InputBox("Enter new product group name", "Group Name", "New Group")
        If str <> "" Then
            Get_ProdGroupsTableAdapter.Insert(str)
            ProductsLoadData()
            GetProdGroupsBindingSource.MoveLast()
        End If
    End Sub

    ''' <summary>
    ''' Renames the selected product group, with the same position move away and back used for the
    ''' other groups. An explicit EndEdit commits the change before Update.
    ''' </summary>
    Private Sub cmdEditProdGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditProdGroup.Click
        If GetProdGroupsBindingSource.Current Is Nothing Then
            'return
        Else
            Dim NewName As String
            NewName = CType(GetProdGroupsBindingSource.Current, DataRowView).Item("ProdGroupName").ToString()
            NewName = InputBox("Enter new group name", "Product Group Name", NewName)
            If NewName <> "" Then
                GetProdGroupsBindingSource.Current.Item("ProdGroupName") = NewName
            End If
            If GetProdGroupsBindingSource.Position = 0 Then
                GetProdGroupsBindingSource.Position = -1
                GetProdGroupsBindingSource.Position = 0
            Else
                GetProdGroupsBindingSource.Position = GetProdGroupsBindingSource.Position - 1
                GetProdGroupsBindingSource.Position = GetProdGroupsBindingSource.Position + 1
            End If
            cmbProductGroup.Refresh()

            'actually save the change
            GetProdGroupsBindingSource.EndEdit()
            Get_ProdGroupsTableAdapter.Update(DSProducts.Get_ProdGroups)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the product group selected in cmbProductGroup after a confirmation; SelectedIndex -1
    ''' means nothing is selected.
    ''' </summary>
    Private Sub cmdDeleteProdGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteProdGroup.Click
        If cmbProductGroup.SelectedIndex = -1 Then
            'return
        Else
            ' Count comes from the filter set in GetProdGroupsBindingSource_CurrentChanged, so it
            ' covers only this group's details. Any details block the delete.
            If GetProdDetailsBindingSource.Count > 0 Then
                MsgBox("The product group """ + GetProdGroupsBindingSource.Current("Prodgroupname").ToString + """ contains " & GetProdDetailsBindingSource.Count & " product details. Please delete or move these product details to another product group before deleting this group.", MsgBoxStyle.Exclamation, "Remove Product Group")
            Else
                If MsgBox("Are you sure you want to delete this product group?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete?") = MsgBoxResult.Yes Then
                    ' The row is deleted in the database by PRODGROUPID, then the table is
                    ' refilled so the combo box no longer lists it.
                    Get_ProdGroupsTableAdapter.Delete(GetProdGroupsBindingSource.Current("PRODGROUPID"))
                    Get_ProdGroupsTableAdapter.Fill(DSProducts.Get_ProdGroups)
                    cmbProductGroup.Refresh()
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Inserts an empty product detail into the selected product group and uses the returned value
    ''' as the ID for the dialog, with True marking it new. Details are refilled when the dialog
    ''' closes.
    ''' </summary>
    Private Sub cmdAddProdDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddProdDetail.Click
        Dim NewProdID As Integer
        Dim dlg As frmProdDetails
        NewProdID = Get_ProdDetailsTableAdapter.InsertProdDetails(cmbProductGroup.SelectedValue, "", "")
        dlg = New frmProdDetails(NewProdID, DSProducts.Get_ProdGroups, cmbProductGroup.SelectedValue, True)
        dlg.ShowDialog()
        Get_ProdDetailsTableAdapter.Fill(DSProducts.Get_ProdDetails)
    End Sub

    ''' <summary>
    ''' Filters product details to the selected group and sets the group and detail buttons. With no
    ''' current group, all five buttons are disabled.
    ''' </summary>
    Private Sub GetProdGroupsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetProdGroupsBindingSource.CurrentChanged
        If GetProdGroupsBindingSource.Current Is Nothing Then
            cmdEditProdGroup.Enabled = False
            cmdDeleteProdGroup.Enabled = False
            cmdAddProdDetail.Enabled = False
            cmdEditProdDetails.Enabled = False
            cmdDeleteProdDetail.Enabled = False
        Else
            Dim groupID As Integer
            groupID = GetProdGroupsBindingSource.Current("PRODGROUPID")
            ' PRODGROUPID 0 lists every detail and disables the buttons. Any other ID, for example
            ' 5, gives the filter "PRODGROUPID = 5" and enables them.
            If groupID = 0 Then
                GetProdDetailsBindingSource.Filter = ""
                cmdEditProdGroup.Enabled = False
                cmdDeleteProdGroup.Enabled = False
                cmdAddProdDetail.Enabled = False
                cmdEditProdDetails.Enabled = False
                cmdDeleteProdDetail.Enabled = False
            Else
                GetProdDetailsBindingSource.Filter = "PRODGROUPID = " & groupID.ToString
                cmdEditProdGroup.Enabled = True
                cmdDeleteProdGroup.Enabled = True
                cmdAddProdDetail.Enabled = True
                cmdEditProdDetails.Enabled = True
                cmdDeleteProdDetail.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads product details, then product groups, after a group is inserted.
    ''' </summary>
    Private Sub ProductsLoadData()
        Get_ProdDetailsTableAdapter.Fill(DSProducts.Get_ProdDetails)
        Get_ProdGroupsTableAdapter.Fill(DSProducts.Get_ProdGroups)
    End Sub

    ''' <summary>
    ''' Opens the current product detail in frmProdDetails with False to mark an existing record,
    ''' then refills details to show what the dialog saved.
    ''' </summary>
    Private Sub OpenProdDetails()
        Dim dlg As frmProdDetails
        If GetProdDetailsBindingSource.Current Is Nothing Then
            'return
        Else
            dlg = New frmProdDetails(GetProdDetailsBindingSource.Current("ProdDetailID"), DSProducts.Get_ProdGroups, cmbProductGroup.SelectedValue(), False)
            dlg.ShowDialog()
            Get_ProdDetailsTableAdapter.Fill(DSProducts.Get_ProdDetails)
        End If
    End Sub

    Private Sub cmdEditProdDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEditProdDetails.Click
        OpenProdDetails()
    End Sub

    ''' <summary>
    ''' Asks for confirmation before deleting, and acts only when the grid has a selected row. The
    ''' row deleted is the binding source's current row, and it is written to the database at once.
    ''' </summary>
    Private Sub cmdDeleteProdDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteProdDetail.Click

        If ProdDetailGrid.SelectedRows.Count > 0 Then
            If MsgBox("Are you sure you want to delete this product detail?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete?") = MsgBoxResult.Yes Then

                'do actual delete
                GetProdDetailsBindingSource.Current.delete()
                'actually save the change
                Get_ProdDetailsTableAdapter.Update(DSProducts.Get_ProdDetails)
            End If
        End If
    End Sub

End Class
