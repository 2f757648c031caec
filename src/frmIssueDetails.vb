''' <summary>
''' Edits one issue record and lets the user reassign its issue group. The constructor binds the
''' group combo box to the supplied groups table and preselects a group, then Load fetches the
''' issue's row into the typed dataset. OK writes the bound edits back unless group value 1 is
''' chosen. Cancel on a new issue deletes that fetched row from the database.
''' </summary>
Public Class frmIssueDetails
    Dim IssuegroupsDataTable As DSIssues.Get_IssueGroupsDataTable
    Dim IssueID As Integer
    Dim bNew As Boolean

    Sub New(ByVal IssueID As Integer, ByVal IssueGroupsData As DSIssues.Get_IssueGroupsDataTable, ByVal selectedgroup As Integer, Optional ByVal bNew As Boolean = False)
        InitializeComponent()
        Me.IssueID = IssueID
        Me.bNew = bNew
        Me.IssuegroupsDataTable = IssueGroupsData
        ' DataSource and ValueMember are set before SelectedValue, so the preselected group can
        ' match an item.
        Me.cmbIssueGroup.DataSource = IssuegroupsDataTable
        Me.cmbIssueGroup.ValueMember = "IssueGroupId"
        Me.cmbIssueGroup.DisplayMember = "IssueGroupName"
        Me.cmbIssueGroup.SelectedValue = selectedgroup
    End Sub

    Private Sub frmIssueDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Get_IssuesTableAdapter.FillByIssueID(Me.DsIssues.Get_Issues, IssueID)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If Me.cmbIssueGroup.SelectedValue = 1 Then
            MsgBox("Cannot update this issue with this issue group. Please try again!", MsgBoxStyle.Exclamation, "Try Again")
        Else
            ' EndEdit commits pending control edits into the row, so Update saves them.
            Me.IssuesBindingSource.EndEdit()
            Me.Get_IssuesTableAdapter.Update(Me.DsIssues.Get_Issues)
            Me.Close()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        If bNew = True Then
            ' Row 0 is the row FillByIssueID loaded; with no row, this throws.
            Me.DsIssues.Get_Issues.Rows(0).Delete()
            Me.Get_IssuesTableAdapter.Update(Me.DsIssues.Get_Issues)
        End If

        Me.Close()
    End Sub
End Class
