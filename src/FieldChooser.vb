''' <summary>
''' Dialog that lets the user choose which columns the given grid shows, and in what order. On load,
''' the visible list is filled from the grid's current column names, and the available list from the
''' bound table's columns that are not already visible. The add, remove and move buttons shuffle
''' names between and within the two lists. OK rebuilds the grid's columns from the visible list in
''' order, while Cancel closes without touching the grid.
''' </summary>
Public Class FieldChooser

	Dim theParentGrid As MegaDataGridView

	Public Sub New(ByVal parentGrid As MegaDataGridView)
		InitializeComponent()
		theParentGrid = parentGrid
		' Add any initialization after the InitializeComponent() call.

	End Sub

	Private Sub PopulateAvailableColumnsList()

		Dim sColumnName As String

		Dim theDataTable As DataTable
		Dim theBindSource As BindingSource

		' The grid source is either a BindingSource over a DataSet, whose DataMember names the
		' table, or a DataTable itself.
		If TypeOf theParentGrid.DataSource Is BindingSource Then
			theBindSource = CType(theParentGrid.DataSource, BindingSource)
			Dim theDataset = CType(theBindSource.DataSource, DataSet)
			theDataTable = theDataset.Tables(theBindSource.DataMember)
		Else
			theDataTable = CType(theParentGrid.DataSource, DataTable)
		End If

		lstAvailableColumns.Items.Clear()

		For Each theDataColumn As DataColumn In theDataTable.Columns
			sColumnName = theDataColumn.ColumnName.ToString
			' Matching is by name, so a data column counts as visible only if a grid column's Name
			' equals its column name.
			If Not lstVisibleColumns.Items.Contains(sColumnName) Then
				lstAvailableColumns.Items.Add(sColumnName)
			End If
		Next

	End Sub

	Private Sub FieldChooser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

		lstVisibleColumns.Items.Clear()

		For Each dgvColumn As DataGridViewColumn In theParentGrid.Columns
			lstVisibleColumns.Items.Add(dgvColumn.Name)
		Next

		' Must run after the visible list is filled, since it excludes names already shown there.
		PopulateAvailableColumnsList()

	End Sub

	Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click

		If Not lstVisibleColumns.SelectedItem = Nothing Then
			Dim sColumnName = lstVisibleColumns.SelectedItem.ToString
			lstVisibleColumns.Items.Remove(lstVisibleColumns.SelectedItem)
			' Items.Add returns the new index, which is used to keep the moved name selected in
			' its new list.
			Dim nNewIndex As Integer = lstAvailableColumns.Items.Add(sColumnName)
			lstAvailableColumns.SelectedIndex = nNewIndex
			lstVisibleColumns.SelectedItems.Clear()
		End If

	End Sub

	Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

		If Not lstAvailableColumns.SelectedItem = Nothing Then
			Dim sColumnName = lstAvailableColumns.SelectedItem.ToString
			lstAvailableColumns.Items.Remove(lstAvailableColumns.SelectedItem)
			Dim nNewIndex As Integer = lstVisibleColumns.Items.Add(sColumnName)
			lstVisibleColumns.SelectedIndex = nNewIndex
			lstAvailableColumns.SelectedItems.Clear()
		End If

	End Sub

	''' <summary>
	''' A double-click on a list reuses the matching button handler.
	''' </summary>
	Private Sub lstVisibleColumns_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstVisibleColumns.DoubleClick
		btnRemove_Click(sender, e)
	End Sub

	Private Sub lstAvailableColumns_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAvailableColumns.DoubleClick
		btnAdd_Click(sender, e)
	End Sub

	Private Sub btnMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveUp.Click

		If Not lstVisibleColumns.SelectedItem = Nothing Then
			Dim sColumnName = lstVisibleColumns.SelectedItem.ToString
			' Removing the item and reinserting it one index lower swaps it with its neighbour,
			' e.g. index 3 becomes 2. The item at index 0 stays put.
			Dim nOldIndex As Short = lstVisibleColumns.SelectedIndex
			If nOldIndex > 0 Then
				lstVisibleColumns.Items.Remove(lstVisibleColumns.SelectedItem)
				lstVisibleColumns.Items.Insert(nOldIndex - 1, sColumnName)
				lstVisibleColumns.SelectedIndex = nOldIndex - 1
			End If
		End If

	End Sub

	Private Sub btnMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveDown.Click

		If Not lstVisibleColumns.SelectedItem = Nothing Then
			Dim sColumnName = lstVisibleColumns.SelectedItem.ToString
			Dim nOldIndex As Short = lstVisibleColumns.SelectedIndex
			' The last item cannot move down; with 5 items, only indexes 0 to 3 move.
			If nOldIndex < lstVisibleColumns.Items.Count - 1 Then
				lstVisibleColumns.Items.Remove(lstVisibleColumns.SelectedItem)
				lstVisibleColumns.Items.Insert(nOldIndex + 1, sColumnName)
				lstVisibleColumns.SelectedIndex = nOldIndex + 1
			End If
		End If

	End Sub

	Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
		Me.Close()
	End Sub

	Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

		' Existing columns are replaced, not reordered. Each visible name becomes a new text
		' column bound through DataPropertyName to the field of the same name.
		theParentGrid.Columns.Clear()

		For Each sColumnName As String In lstVisibleColumns.Items
			Dim newColumn As DataGridViewColumn = New DataGridViewTextBoxColumn()
			newColumn.Name = sColumnName
			newColumn.DataPropertyName = sColumnName
			theParentGrid.Columns.Add(newColumn)
		Next

		Me.Close()

	End Sub

	Private Sub lstAvailableColumns_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAvailableColumns.Click
		' Clicking one list clears the other list's selection, so the buttons act on just one
		' list.
		lstVisibleColumns.SelectedItems.Clear()
	End Sub

	Private Sub lstVisibleColumns_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstVisibleColumns.Click
		lstAvailableColumns.SelectedItems.Clear()
	End Sub

End Class
