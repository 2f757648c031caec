' Dialog for editing one product detail record. The constructor binds the group combo box to a
' groups table passed in by the caller, Load fetches the record by its ID, and OK writes edits
' back through the table adapter. For a new record, Cancel deletes the loaded row and saves that
' deletion.
Imports System.Data.SqlClient
Public Class frmProdDetails
    Dim groupsDataTable As DSProducts.Get_ProdGroupsDataTable
    Dim DetailID As Integer
    Dim bNew As Boolean

    Public Sub New(ByVal DetailID As Integer, ByVal groupsData As DSProducts.Get_ProdGroupsDataTable, ByVal selectedgroup As Integer, Optional ByVal bNew As Boolean = False)
        MyBase.New()
        ' This call is required by the Win Form Designer.
        InitializeComponent()
        Me.DetailID = DetailID
        Me.bNew = bNew

        groupsDataTable = groupsData
        cmbProdGroup.DataSource = groupsDataTable
        cmbProdGroup.ValueMember = "ProdGroupID"
        cmbProdGroup.DisplayMember = "ProdGroupName"
        ' ValueMember is set first, so this selects the row whose ProdGroupID matches.
        cmbProdGroup.SelectedValue = selectedgroup
    End Sub


    Private Sub frmProdDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Get_ProdDetailsTableAdapter.FillByProdDetail(Me.DSProducts.Get_ProdDetails, DetailID)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If bNew Then
            ' Needs the fill to have returned a row, because Rows(0) throws on an empty table.
            Me.DSProducts.Get_ProdDetails.Rows(0).Delete()
            Get_ProdDetailsTableAdapter.Update(Me.DSProducts.Get_ProdDetails)
        End If
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Commits pending control edits into the row so that Update sees them.
        GetProdDetailsBindingSource.EndEdit()
        Try
            Get_ProdDetailsTableAdapter.Update(Me.DSProducts.Get_ProdDetails)
            Me.Close()
        Catch sqlex As SqlException
            Select Case sqlex.Number
                ' SQL Server error 2627 is a unique-key violation, and the form stays open for
                ' correction.
                Case 2627
                    MsgBox("This product name is already in use by another user. Please change the username and try again.", _
                           MsgBoxStyle.OkOnly, "Duplicate username")
                Case Else
                    Throw sqlex
            End Select
        End Try

    End Sub
End Class
