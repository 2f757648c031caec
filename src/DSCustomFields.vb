' Hooks the DropDownValues table's row-changing event, which fires before each row change is
' committed.
Partial Class DSCustomFields
    Partial Class DropDownValuesDataTable

        Private Sub DropDownValuesDataTable_DropDownValuesRowChanging(ByVal sender As System.Object, ByVal e As DropDownValuesRowChangeEvent) Handles Me.DropDownValuesRowChanging

        End Sub

    End Class
End Class
