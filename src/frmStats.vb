''' <summary>
''' Counts calls from one shared DataView under four filters (open before today, status '0' today,
''' logged today, all open), once for all calls and once per group, and writes each count as text
''' into GroupsGrid. Clicking a GroupsGrid cell reapplies that cell's filter to the same view, which
''' also feeds MegaDataGridView1, and shows Panel1. cmdBack hides the panel again. Load creates the
''' view, so the click handler depends on Load having run first. Both handlers spell out the four
''' filters separately, so they must be changed together.
''' </summary>
Public Class frmStats

    Dim CallsView As DataView


    Private Sub frmStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Get_calls_allTableAdapter.Fill(Me.DSAllCalls.get_calls_all)

        CallsView = New DataView(DSAllCalls.get_calls_all)
        MegaDataGridView1.DataSource = CallsView
        Me.GroupsTableAdapter.Fill(Me.DSUsers.Groups)

        GroupsGrid.SelectionMode = DataGridViewSelectionMode.CellSelect
        Dim dt As System.Data.DataTable
        Dim dr As DataRow
        Dim fld_Name, sName As String
        Dim arrays(), dateCriteria As String
        Dim arraytotals() As String, c1, c2, c3, c4 As Integer
        dt = DSUsers.Groups
        Dim dtnow As Date = Now

        ' The invariant culture keeps the slashes in MM/dd/yyyy, which is the form the #...# date
        ' literals in RowFilter need. The time part is dropped, so "<" means before today and ">="
        ' means today onward.
        dateCriteria = dtnow.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        GroupsGrid.Rows.Clear()


        ' Each filter replaces the previous one on the shared view, and Count is read right after
        ' it, so each pair of lines must stay in this order.
        CallsView.RowFilter = "StatusID >'0' and CallLoggedDate<#" & dateCriteria & "#"
        c1 = CallsView.Count
        CallsView.RowFilter = "StatusID ='0' and CallLoggedDate >=#" & dateCriteria & "#"
        c2 = CallsView.Count
        CallsView.RowFilter = "CallLoggedDate >=#" & dateCriteria & "#"
        c3 = CallsView.Count
        CallsView.RowFilter = "StatusID >'0'"
        c4 = CallsView.Count


        ' Row 0 is the totals row, and each of its cells holds one column's count in parentheses.
        ' Trim removes the leading space that Str puts before a non-negative number, so 5 shows as
        ' "(5)".
        arraytotals = New String() {j_left("All", 15) & " (" & Trim(Str(c1)) & ")", j_left("All", 15) & " (" & Trim(Str(c2)) & ")", j_left("All", 15) & " (" & Trim(Str(c3)) & ")", j_left("All", 15) & " (" & Trim(Str(c4)) & ")"}
        GroupsGrid.Rows.Add(arraytotals)


        For Each dr In dt.Rows
            fld_Name = dr("Group_ID")
            CallsView.RowFilter = "CallGroupID='" & fld_Name & "' and StatusID >'0' and CallLoggedDate<#" & dateCriteria & "#"
            c1 = CallsView.Count
            CallsView.RowFilter = "CallGroupID='" & fld_Name & "' and StatusID ='0' and CallLoggedDate >=#" & dateCriteria & "#"
            c2 = CallsView.Count
            CallsView.RowFilter = "CallGroupID='" & fld_Name & "' and CallLoggedDate >=#" & dateCriteria & "#"
            c3 = CallsView.Count
            CallsView.RowFilter = "CallGroupID='" & fld_Name & "' and StatusID >'0'"
            c4 = CallsView.Count
            ' The click handler reads the first two characters of a cell back as the group ID, so
            ' this prefix must stay exactly two characters wide.
            fld_Name = z_right(fld_Name, 2)
            sName = dr("Group_Name")
            arrays = New String() {fld_Name & " " & j_left(sName, 12) & " (" & Trim(Str(c1)) & ")", fld_Name & " " & j_left(sName, 12) & " (" & Trim(Str(c2)) & ")", fld_Name & " " & j_left(sName, 12) & " (" & Trim(Str(c3)) & ")", fld_Name & " " & j_left(sName, 12) & " (" & Trim(Str(c4)) & ")"}

            GroupsGrid.Rows.Add(arrays)

        Next

    End Sub

    Private Sub GroupsGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GroupsGrid.CellContentClick
        Dim GroupID As Integer
        Dim strGroupID, dateCriteria As String
        Dim dtnow As Date = Now
        dateCriteria = dtnow.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
        ' Row 0 matches the totals row built in Load, so its filters leave out the group
        ' condition.
        If e.RowIndex = 0 Then
            Select Case e.ColumnIndex
                Case 0
                    CallsView.RowFilter = "StatusID >'0' and CallLoggedDate<#" & dateCriteria & "#"
                Case 1
                    CallsView.RowFilter = "StatusID ='0' and CallLoggedDate >=#" & dateCriteria & "#"
                Case 2
                    CallsView.RowFilter = "CallLoggedDate >=#" & dateCriteria & "#"
                Case 3
                    CallsView.RowFilter = "StatusID >'0'"
            End Select
        Else
            strGroupID = GroupsGrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            ' For example, a cell starting "07" gives 7 after CInt, and the filter then uses
            ' CallGroupID='7'.
            strGroupID = strGroupID.Substring(0, 2)
            GroupID = CInt(strGroupID)

            Select Case e.ColumnIndex
                Case 0
                    CallsView.RowFilter = "CallGroupID='" & CStr(GroupID) & "' and StatusID >'0' and CallLoggedDate<#" & dateCriteria & "#"
                Case 1
                    CallsView.RowFilter = "CallGroupID='" & CStr(GroupID) & "' and StatusID ='0' and CallLoggedDate >=#" & dateCriteria & "#"
                Case 2
                    CallsView.RowFilter = "CallGroupID='" & CStr(GroupID) & "' and CallLoggedDate >=#" & dateCriteria & "#"
                Case 3
                    CallsView.RowFilter = "CallGroupID='" & CStr(GroupID) & "' and StatusID >'0'"
            End Select
        End If
        ' Panel1 is shown only after the view has been refiltered.
        Panel1.Visible = True
    End Sub


    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        Panel1.Visible = False
    End Sub
End Class
