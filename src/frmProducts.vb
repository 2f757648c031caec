''' <summary>
''' Lets the user pick a product detail, narrowed by product group, and records it against a
''' customer. The constructor fills the group and detail tables, then selects the requested group.
''' Changing the current group rewrites the detail list's filter. OK inserts a customer-product row
''' through the table adapter, pushes the customer products table, then closes. Cancel closes
''' without saving.
''' </summary>
Public Class frmProducts

    Public Sub New(ByVal custId As String, ByVal selectedgroup As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.Get_ProdGroupsTableAdapter.Fill(Me.DSProducts.Get_ProdGroups)
        Me.Get_ProdDetailsTableAdapter.Fill(Me.DSProducts.Get_ProdDetails)
        ' Both tables are filled first so the passed group id has a row to select.
        Me.cmbProductGroup.SelectedValue = selectedgroup
        CustomerID = custId
    End Sub

    Private Sub frmProducts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub GetProdGroupsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetProdGroupsBindingSource.CurrentChanged
        If Not GetProdGroupsBindingSource.Current Is Nothing Then
            Dim groupId As Integer = CInt(GetProdGroupsBindingSource.Current.item("PRODGROUPID"))
            ' A group id of 0 clears the filter so every detail shows; group 7 gives the filter
            ' "PRODGROUPID = 7".
            If groupId = 0 Then
                GetProdDetailsBindingSource.Filter = ""
            Else
                GetProdDetailsBindingSource.Filter = "PRODGROUPID = " & groupId.ToString
            End If
        End If
    End Sub

    Dim CustomerID As String
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' If the filtered list is empty or nothing is selected, no row is inserted.
        If Me.GetProdDetailsBindingSource.Current Is Nothing Then Exit Sub
        ' CustomerID must convert to an integer or CType throws; the last argument is an empty
        ' string.
        Me.Get_CustProductsTableAdapter.Insert(CType(Me.GetProdDetailsBindingSource.Current.item("PRODDETAILID"), Int32?), _
        CType(CustomerID, Integer), _
        "")
        GetCustProductsBindingSource.EndEdit()
        ' Sends any pending changes in Get_CustProducts back through the adapter.
        Me.Get_CustProductsTableAdapter.Update(Me.DSCustomer.Get_CustProducts)
        Me.Close()
    End Sub

End Class
