Public Class frmUserDetails
    Dim groupsDataTable As DSUsers.GroupsDataTable
    Dim UserID As Integer
    Dim bNew As Boolean

    Public Sub New(ByVal UserID As Integer, ByVal groupsData As DSUsers.GroupsDataTable, Optional ByVal bNew As Boolean = False)
        MyBase.New()
        ' This call is required by the Win Form Designer.
        InitializeComponent()
        Me.UserID = UserID
        Me.bNew = bNew

        groupsDataTable = groupsData
        cmbGroup.DataSource = groupsDataTable
        cmbGroup.ValueMember = "Group_Id"
        cmbGroup.DisplayMember = "Group_Name"
    End Sub

    Private Sub frmUserDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter fills every user; the binding source shows only this one.
        Me.UsersTableAdapter.Fill(Me.DSUsers.Users)
        Me.UsersBindingSource.Filter = "User_ID = " & UserID
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If bNew Then
            ' The caller inserted the user before opening the dialog; Update removes it again.
            CType(UsersBindingSource.Current, DataRowView).Delete()
            UsersTableAdapter.Update(Me.DSUsers.Users)
        End If
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Commits pending edits from the bound controls into the row before it is saved.
        UsersBindingSource.EndEdit()
        UsersTableAdapter.Update(Me.DSUsers.Users)
        Me.Close()
    End Sub
End Class
