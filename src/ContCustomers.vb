' Shows the customers from a shared DSCustomers dataset in a grid through a DataView, and lets the
' user filter them, open, create or delete customers, start a call, and bulk-import customers from
' a comma-separated file. Load fills the group and SLA ID arrays that both import handlers check
' each file row against, so Load must run before any import. Filtering always ends in
' FilterCallList, which applies the string from Construct_Filter; Construct_Filter also uses the
' view to count matches per column and builds the Selected_results buttons that narrow the grid to
' one column. Import has two phases: cmdImportCustomers_Click parses the file into a preview grid
' and stores its path in filename, then ToolStripAccept_Click reads that same file again and
' writes each row, while ToolStripAbandon_Click cancels.
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.VisualBasic
Imports System.data
Imports System.windows.forms
Imports LorriLix.ModFunctions


Public Class ContCustomers

    Inherits TD.SandDock.UserTabbedDocument

    ''' <summary>
    ''' The grid is bound to a new DataView over the Customers table of the passed dataset. Every
    ''' RowFilter set later in this class therefore changes which rows the grid shows but leaves the
    ''' table's rows as they are. customersDataSet must be assigned before the view is built from
    ''' it.
    ''' </summary>
    Public Sub New(ByVal Customers As DSCustomers)
        value = My.Application.Info.DirectoryPath
        ConnectionString = My.Settings.Database1ConnectionString
        theUserSettings = New UserSettings()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        customersDataSet = Customers

        CustomersView = New DataView(customersDataSet.Customers)
        CustomersDataGrid.DataSource = CustomersView

    End Sub

#Region " Properties representing Controls "
    Dim value As String
    Public ConnectionString As String
    Protected Const CallsString As String = "Select * from Customers"""
#End Region

#Region " Control Declarations "

    Friend WithEvents GridPrint As DataGridPrint


#End Region
    Dim theUserSettings As UserSettings
    Dim customersDataSet As DSCustomers
    Dim CustomersView As DataView
    ''' <summary>
    ''' Both lookup arrays are filled in Load. Index 0 keeps the value 0 from the initial ReDim, so
    ''' real IDs start at index 1. The import checks scan the whole array, including that slot.
    ''' </summary>
    Dim intSLA() As Integer
    Dim intCustGroup() As Integer
    ''' <summary>
    ''' Created in Load; cmdNewCustomer_Click calls ValidateLicence on it, so Load must have run
    ''' first.
    ''' </summary>
    Dim licence As clsLicenceKey
    ''' <summary>
    ''' The path chosen during the import preview; ToolStripAccept_Click reads this same file again,
    ''' so the file must not change between preview and accept.
    ''' </summary>
    Dim filename As String

    Private Sub ContCustomers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmMain.RefeshCustomers()
        CustomersDataGrid.MultiSelect = True
        licence = New clsLicenceKey(My.Settings.Database1ConnectionString, "")

        CustomersDataGrid.ClearSelection()

        ' The "All" entry with value 0 is added first and sits at index 0. Construct_Filter and
        ' Selected_results_ItemClicked treat index 0 as "no group restriction".
        CustGroupsTableAdapter.Fill(Me.DSCustomers1.CustGroups)
        ReDim intCustGroup(0)
        cboCustGroup.Items.Add(New ValueDescriptionPair(0, "All"))
        Dim row As DataRow
        For Each row In DSCustomers1.CustGroups.Rows
            ' The array grows by one slot per row. Groups 3 and 7 give {0, 3, 7}, matching combo
            ' indexes 1 and 2 after "All".
            ReDim Preserve intCustGroup(UBound(intCustGroup) + 1)

            intCustGroup(UBound(intCustGroup)) = CInt(row.Item("GroupID"))
            cboCustGroup.Items.Add(New ValueDescriptionPair(row.Item("GroupID"), CType(row.Item("GroupName"), String)))
        Next
        ' Moving the selection from -1 to 0 raises SelectedIndexChanged, so FilterCallList already
        ' runs once during Load, before the SLA lookup below is filled.
        cboCustGroup.SelectedIndex = 0

        ' Same append pattern as the groups, so the SLA IDs also start at index 1.
        ReDim intSLA(0)
        Me.GetSLAsTableAdapter.Fill(Me.DSSLAConfig.GetSLAs)
        For Each row In Me.DSSLAConfig.GetSLAs.Rows
            ReDim Preserve intSLA(UBound(intSLA) + 1)
            intSLA(UBound(intSLA)) = CInt(row.Item("SLA_ID"))
        Next

        ' Only the analyst with ID 1 gets the import and delete buttons shown here; for everyone
        ' else they keep their designer visibility.
        If frmMain.CurrentUser.AnalystID = 1 Then 'only show option for admin user
            cmdImportCustomers.Visible = True
            ToolStripDeleteCustomer.Visible = True

        End If

    End Sub

    Private Sub ContCustomers_Closing(ByVal sender As Object, ByVal e As TD.SandDock.DockControlClosingEventArgs) Handles MyBase.Closing

    End Sub

    Private Sub cmdOpenCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenCall.Click

        Open_customer()

    End Sub

    Private Sub CustomersDataGrid_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomersDataGrid.DoubleClick

        Open_customer()
    End Sub

    ''' <summary>
    ''' Opens only the first entry of SelectedRows, even when several rows are selected, using the
    ''' paddedCustID cell converted to Integer. When nothing is selected it does nothing except
    ''' toggle the wait cursor.
    ''' </summary>
    Private Sub Open_customer()
        HourGlass(True)
        Dim Customer_id As Integer

        If CustomersDataGrid.SelectedRows.Count > 0 Then
            Customer_id = CInt(CustomersDataGrid.SelectedRows.Item(0).Cells("paddedCustID").Value)
            frmMain.Open_customer(Customer_id, False)
        End If
        HourGlass(False)
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is wired up elsewhere.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CustomersDataGrid.ShowFieldChooser()
    End Sub


    ''' <summary>
    ''' Loads the contacts for the first selected customer into DSCustomers1 and takes the binding
    ''' source's current contact as the default, or 0 when the customer has no contacts. The SLA is
    ''' passed to frmMain.New_call as the text of the SLA_ID cell.
    ''' </summary>
    Private Sub cmdCreateCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreateCall.Click
        HourGlass(True)
        Dim Cust_id As Integer
        Dim Cust_Name As String
        Dim contact_id As Integer
        Dim strSLA As String

        If CustomersDataGrid.SelectedRows.Count > 0 Then
            Cust_id = CInt(CustomersDataGrid.SelectedRows.Item(0).Cells("paddedCustID").Value)

            Me.Get_Contacts_by_CustomerIDTableAdapter.Fill(Me.DSCustomers1.Get_Contacts_by_CustomerID, Cust_id)

            If Me.GetContactsbyCustomerIDBindingSource.Current IsNot Nothing Then
                ' Current is read late-bound, so "ContactID" is resolved at run time on whatever
                ' item the binding source holds.
                contact_id = Me.GetContactsbyCustomerIDBindingSource.Current.item("ContactID")
            Else
                contact_id = 0
            End If

            Cust_Name = CStr(Me.CustomersDataGrid.SelectedRows.Item(0).Cells("CustomerName").Value)

            strSLA = CStr(Me.CustomersDataGrid.SelectedRows.Item(0).Cells("SLA_ID").Value)

            frmMain.New_call(Cust_id, Cust_Name, strSLA, contact_id, True)

        End If
        HourGlass(False)
    End Sub

    ''' <summary>
    ''' Checks the licence limit, then calls the NewCustomer stored procedure, which returns the new
    ''' ID as a scalar. That ID is opened in frmMain with True as the second argument, whereas
    ''' existing customers are opened with False.
    ''' </summary>
    Private Sub cmdNewCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewCustomer.Click
        Dim Cmd As SqlClient.SqlCommand = New SqlCommand
        Dim CustomerID As Integer


        'Before we go into anything we need to check that we are allowed to create another customer.
        If Not licence.ValidateLicence Then ' We are using the free version

            ' Counts every row in the dataset's Customers table, not the filtered view. With an
            ' invalid licence, 499 rows still allow one more customer and 500 rows block it.
            If customersDataSet.Customers.Rows.Count >= 500 Then
                MsgBox("You are currently using LorriLix Support Lite, which is limited to 500 customers, Select Buy Now from the menu to upgrade to JalroBex Pro.")
                Exit Sub
            End If
        End If


        ' The wait cursor is switched on only after the limit check, so the early Exit Sub never
        ' leaves it on.
        HourGlass(True)

        ' Generate the details for the new customer
        Cmd.CommandText = "NewCustomer"
        Cmd.CommandType = CommandType.StoredProcedure
        Cmd.Connection = Me.GetCustomerTableAdapter1.Connection
        ' Open the Connection.
        Me.GetCustomerTableAdapter1.Connection.Open()
        ' Finally closes the adapter's connection even when ExecuteScalar throws. The exception
        ' still propagates out of this handler.
        Try
            CustomerID = CInt(Cmd.ExecuteScalar())
        Finally
            Me.GetCustomerTableAdapter1.Connection.Close()
        End Try


        frmMain.Open_customer(CustomerID, True)
        HourGlass(False)
    End Sub

    ''' <summary>
    ''' Makes printed grid output repeat the title and column headings on each page and draw grid
    ''' lines.
    ''' </summary>
    Private Sub SetPrintAttributes()

        GridPrint.RepeatTitle = True
        GridPrint.PrintGridLines = True
        GridPrint.RepeatColumnHeadings = True

    End Sub



    Private Sub cboCustGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCustGroup.SelectedIndexChanged
        FilterCallList()

    End Sub

    ''' <summary>
    ''' Builds the RowFilter string that FilterCallList applies. When the text box is not empty, it
    ''' also sets the view's RowFilter to one column test at a time, reads the count, and adds a
    ''' button for each column with hits; the returned string joins all those tests with "or". When
    ''' the text box is empty, only the group restriction remains. The view is left holding the last
    ''' single-column test until FilterCallList overwrites it.
    ''' </summary>
    Private Function Construct_Filter() As Object
        ' Sets the filter for the customers view based on
        ' the values set in the filter controls on the tool strip
        Dim strColName As String
        Dim strFilter_col As String
        Dim strColType As String
        Dim intNumber As Integer
        Dim strState As String = ""
        Dim dtcColumn As DataColumn
        Dim strCustFilter As String


        strCustFilter = ""

        ' strState holds the selected group's ID as text, for example "3". "All" gives "0".
        If cboCustGroup.SelectedIndex <> -1 Then
            strState = CType(Me.cboCustGroup.SelectedItem, ValueDescriptionPair).Value
        End If


        If Me.Filter_txt.Text <> "" Then
            ' The group clause is appended to every single-column test and after the closing
            ' parenthesis. For text smith and group 3 the result is "(CustomerName Like '*smith*'
            ' or ...) and GroupID =3".
            If cboCustGroup.SelectedIndex <> 0 Then
                strCustFilter = " and GroupID =" & strState

            End If
            strFilter_col = ""
            ' Removes the previous search's column buttons before new ones are added below.
            Clear_Command_buttons()

            For Each dtcColumn In customersDataSet.Customers.Columns

                strColName = dtcColumn.ColumnName.ToString
                strColType = dtcColumn.DataType.Name

                ' The datetime type is handled differently in both filtering in the data view and searching the database

                If strColType <> "DateTime" Then

                    ' Numeric text is compared with "=" against Int32 and Decimal columns and
                    ' matched with Like, unescaped, against all other columns. Non-numeric text is
                    ' matched only against non-numeric columns, through EscapeLikeText. DateTime
                    ' columns are already skipped by the outer test, so the DateTime checks inside
                    ' never match.
                    If IsNumeric(Me.Filter_txt.Text) Then ' filter text is numeric

                        If strColType = "Int32" Or strColType = "Decimal" Or strColType = "DateTime" Then


                            If strFilter_col <> "" Then
                                strFilter_col = strFilter_col & " or "
                            Else
                                ' The first matching column opens the parenthesis; each later one
                                ' is prefixed with " or ".
                                strFilter_col = "("
                            End If


                            strFilter_col = strFilter_col & strColName & " =" & NumericFilterText(Filter_txt.Text)
                            ' Filter on the view
                            CustomersView.RowFilter = strColName & " =" & NumericFilterText(Me.Filter_txt.Text) & strCustFilter

                            ' Get the number of instances
                            intNumber = Me.CustomersView.Count
                            ' Add the column name as a filter option
                            If intNumber > 0 Then
                                ' Str puts a leading space before positive numbers, so the text
                                ' reads like "City ( 12)". The item's Name is set to the bare
                                ' column name so that Selected_results_ItemClicked can match it
                                ' against the table's columns.
                                Selected_results.Items.Add(strColName & " " & "(" & Str(intNumber) & ")")
                                Selected_results.Items.Item(Selected_results.Items.Count - 1).Name = strColName
                            End If

                        Else

                            If strFilter_col <> "" Then
                                strFilter_col = strFilter_col & " or "
                            Else
                                strFilter_col = "("
                            End If


                            strFilter_col = strFilter_col & strColName & " Like '*" & Filter_txt.Text & "*'"
                            ' Filter on the view
                            CustomersView.RowFilter = strColName & " Like '*" & Filter_txt.Text & "*'" & strCustFilter
                            ' Get the number of instances
                            intNumber = Me.CustomersView.Count
                            ' Add the column name as a filter option
                            If intNumber > 0 Then
                                Selected_results.Items.Add(strColName & " " & "(" & Str(intNumber) & ")")
                                Selected_results.Items.Item(Selected_results.Items.Count - 1).Name = strColName
                            End If

                        End If

                    Else

                        If strColType <> "Int32" And strColType <> "Decimal" And strColType <> "DateTime" Then

                            If strFilter_col <> "" Then
                                strFilter_col = strFilter_col & " or "
                            Else
                                strFilter_col = "("
                            End If


                            strFilter_col = strFilter_col & strColName & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'"
                            ' Filter on the view
                            CustomersView.RowFilter = strColName & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'" & strCustFilter
                            ' Get the number of instances
                            intNumber = Me.CustomersView.Count
                            ' Add the column name as a filter option
                            If intNumber > 0 Then
                                Selected_results.Items.Add(strColName & " " & "(" & Str(intNumber) & ")")
                                Selected_results.Items.Item(Selected_results.Items.Count - 1).Name = strColName
                            End If
                        End If
                    End If


                End If
            Next
            ' Closes the "or" group and applies the group restriction once to the whole
            ' expression.
            strFilter_col = strFilter_col & ")" & strCustFilter

        Else 'search is A empty string 

            ' strState is compared numerically with 0: a real group ID gives a GroupID-only
            ' filter, and "All" gives an empty filter that shows every row.
            If strState <> 0 Then
                strFilter_col = "GroupID=" & strState
            Else
                strFilter_col = ""
            End If
            Selected_results.Visible = False
        End If
        Construct_Filter = strFilter_col
    End Function
    ''' <summary>
    ''' Keeps item 0 and disposes whatever sits at index 1. Disposing a ToolStripItem removes it
    ''' from its owner, so the next button shifts into index 1. The loop bound is evaluated once, so
    ''' 4 items lead to 3 disposals and leave only item 0.
    ''' </summary>
    Private Sub Clear_Command_buttons()
        Dim i As Integer
        For i = 1 To Selected_results.Items.Count - 1
            Selected_results.Items.Item(1).Dispose()
        Next
    End Sub

    Private Sub Filter_txt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Filter_txt.KeyPress

        ' A typed "*" is replaced with Chr(0), so the user cannot type that Like wildcard into the
        ' box; the filter code adds its own wildcards.
        If CStr(e.KeyChar) = "*" Then e.KeyChar = Chr(0)

        ' Pressing Enter (character code 13) runs the search.
        If Asc(e.KeyChar) = "13" Then
            HourGlass(True)
            FilterCallList()
            HourGlass(False)

        End If
    End Sub

    ''' <summary>
    ''' Applies the combined filter and updates the "All" count and the customer count label. It
    ''' shows the column buttons only while there is search text. Group changes, Enter, clearing the
    ''' box, the All button and the Run Filter button all come through here.
    ''' </summary>
    Private Sub FilterCallList()

        CustomersView.RowFilter = CStr(Construct_Filter)

        All_cmd.Text = "All" & " " & "(" & Str(CustomersView.Count()) & ")"

        If Me.Filter_txt.Text = "" Then
            Selected_results.Visible = False
        Else
            If Selected_results.Visible = False Then
                Selected_results.Visible = True
            End If

        End If

        Count_lbl.Text = CStr(CustomersView.Count) & " customers"
    End Sub

    ''' <summary>
    ''' Re-runs the filter once the box becomes empty, so deleting the text restores the group-only
    ''' view without pressing Enter.
    ''' </summary>
    Private Sub Filter_txt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Filter_txt.KeyUp
        If Me.Filter_txt.Text = "" Then
            'need to reload the form:

            HourGlass(True)
            FilterCallList()
            HourGlass(False)

        End If
    End Sub

    ''' <summary>
    ''' Reapplies the combined filter, which undoes any narrowing made by a column button.
    ''' </summary>
    Private Sub All_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles All_cmd.Click
        HourGlass(True)
        FilterCallList()
        HourGlass(False)
    End Sub

    ''' <summary>
    ''' Narrows the view to the single column named by the clicked button, using the same type rules
    ''' and group clause as Construct_Filter. If the clicked item's Name matches no column,
    ''' RowFilter stays as it was and only the count label is refreshed.
    ''' </summary>
    Private Sub Selected_results_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Selected_results.ItemClicked

        HourGlass(True)
        '  Selects a group of values On which To apply the filter
        Dim strFilter_col As String = ""
        Dim strColName As String
        Dim strColType As String
        Dim dtcColumn As DataColumn
        Dim strName As String
        Dim strState As String

        strState = CType(Me.cboCustGroup.SelectedItem, ValueDescriptionPair).Value
        If cboCustGroup.SelectedIndex <> 0 Then
            strFilter_col = " and GroupID =" & strState

        End If
        ' The button's Name was set to the column name when Construct_Filter created it.
        strName = e.ClickedItem.Name ' Get the button that was pressed

        For Each dtcColumn In customersDataSet.Customers.Columns

            strColName = dtcColumn.ColumnName.ToString
            strColType = dtcColumn.DataType.Name

            If strName = strColName Then

                If strColType <> "DateTime" Then

                    If IsNumeric(Me.Filter_txt.Text) Then ' filter text is numeric


                        If strColType = "Int32" Or strColType = "Decimal" Or strColType = "DateTime" Then
                            ' Filter on the view
                            CustomersView.RowFilter = strColName & " =" & NumericFilterText(Me.Filter_txt.Text) & strFilter_col
                        Else
                            CustomersView.RowFilter = strColName & " Like '*" & Me.Filter_txt.Text & "*'" & strFilter_col
                        End If


                    Else

                        If strColType <> "Int32" And strColType <> "Decimal" And strColType <> "DateTime" Then
                            ' Filter on the view
                            CustomersView.RowFilter = strColName & " Like '*" & EscapeLikeText(Me.Filter_txt.Text) & "*'" & strFilter_col

                        End If
                    End If
                End If
            End If
        Next
        Me.Count_lbl.Text = CStr(Me.CustomersView.Count) & " customers"

        HourGlass(False)
    End Sub


    ''' <summary>
    ''' Preview step of the import: confirms the format, parses each comma-separated line, replaces
    ''' a missing group or SLA with 1, and checks every other ID against the lookup arrays from
    ''' Load. Rows are added only to the preview grid; nothing is written to the database here.
    ''' After a successful parse the toolbar switches to Accept/Abandon and the preview panel is
    ''' shown.
    ''' </summary>
    Private Sub cmdImportCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportCustomers.Click
        Try

            ' The 39 listed fields map to array indexes 0 through 38, in this order.
            If MsgBox("The customer import format is as follows: CustomerName, Manager, Phone, Mobile, Email, Fax, Web, GroupID, SLA_ID, Notes, Address1, Address2, Address3, Address4, Address5, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6, Custom7, Custom8, Custom9, Custom10, Custom11, Custom12, Custom13, Custom14, Custom15, Custom16, Custom17, Custom18, Custom19, Custom20, ContactName, ContactPhone, ContactMobile, ContactEmail. Your import file should match this format and you should have a backup before continuing. Do you wish to continue?", MsgBoxStyle.Information Or MsgBoxStyle.YesNo, "Import Customer Format") = MsgBoxResult.No Then
                Exit Sub
            End If

            MegaDataGridView1.Rows.Clear()


            Dim strarray() As String
            Dim dlgOpen As OpenFileDialog

            'create new instance of open file dialog control
            dlgOpen = New OpenFileDialog 'this will allow you to choose a file from your hard drive

            'Set the filter so the file dialog shows all files
            dlgOpen.Filter = "Any Files|*.*"
            dlgOpen.Title = "Select Customer Import File"
            'Browse the files
            If dlgOpen.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                'Check if they selected a file
                If dlgOpen.FileName <> "" Then
                    HourGlass(True)
                    Me.filename = dlgOpen.FileName

                    '' Open the file

                    Dim delimiter As String
                    ''' Import data from text file

                    delimiter = ","

                    ' TextFieldParser handles quoted fields, so a quoted value may contain commas.
                    Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(Me.filename)
                        MyReader.SetDelimiters(delimiter)


                        Dim currentRow As String()
                        Dim custGroup As Integer
                        Dim SLA As Integer


                        While Not MyReader.EndOfData

                            currentRow = MyReader.ReadFields()
                            ' A fresh 40-slot array for every line means short lines leave their
                            ' trailing slots as Nothing, and no values carry over from the
                            ' previous line. A line with more than 40 fields overflows the array
                            ' and ends in the Catch below.
                            strarray = New String(0) {}
                            ReDim strarray(0 To 39)
                            Dim counter As Integer

                            For counter = 0 To currentRow.Length - 1
                                strarray(counter) = currentRow(counter)
                            Next


                            ' Val reads the leading number in the field, so "5" gives 5. An empty
                            ' or non-numeric field gives 0, which then becomes group 1.
                            custGroup = CInt(Val(strarray(7)))

                            If custGroup = 0 Then custGroup = 1

                            SLA = CInt(Val(strarray(8)))

                            If SLA = 0 Then SLA = 1

                            ' check to see if the groupID exists in the system:

                            Dim intCust As Integer
                            ' ID 1 is treated as the default and accepted without a lookup. Any
                            ' other ID must appear somewhere in intCustGroup.
                            If custGroup <> 1 Then 'If group is the default, then we do not need to check it
                                Dim bolgroup As Boolean = False
                                For intCust = 0 To UBound(intCustGroup)

                                    If custGroup = intCustGroup(intCust) Then
                                        bolgroup = True
                                    End If

                                Next
                                If bolgroup = False Then
                                    ' The first unknown ID aborts the whole preview. Rows already
                                    ' added stay in the grid, but the panel and the Accept button
                                    ' are never shown because the toolbar switch below is skipped.
                                    MsgBox("Error found. Customer Group (" & custGroup.ToString & ") is not in your system. Customer = " & strarray(0).ToString & ". Please fix error in your import file and try again. The import will now be aborted.", MsgBoxStyle.Exclamation, "Error")
                                    frmMain.RefeshCustomers()
                                    HourGlass(False)

                                    Exit Sub
                                End If

                            End If

                            ' check to see if the SLA exists in the system:

                            If SLA <> 1 Then 'If SLA is the default, then we do not need to check it

                                Dim bolSLA As Boolean = False
                                For intCust = 0 To UBound(intSLA)
                                    If SLA = intSLA(intCust) Then
                                        bolSLA = True
                                    End If
                                Next
                                If bolSLA = False Then

                                    MsgBox("Error found. SLA (" & SLA.ToString & ") is not in your system. Customer = " & strarray(0).ToString & ". Please fix error in your import file and try again. The import will now be aborted.", MsgBoxStyle.Exclamation, "Error")
                                    frmMain.RefeshCustomers()
                                    HourGlass(False)
                                    Exit Sub
                                End If


                            End If

                            Me.MegaDataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.ColumnHeader

                            ' Group and SLA are passed as the cleaned integers; the other cells
                            ' are the raw file text, and index 39 is never used.
                            MegaDataGridView1.Rows.Add(strarray(0), strarray(1), strarray(2), strarray(3), strarray(4), strarray(5), strarray(6), custGroup, SLA, strarray(9), strarray(10), strarray(11), strarray(12), strarray(13), strarray(14), strarray(15), strarray(16), strarray(17), strarray(18), strarray(19), strarray(20), strarray(21), strarray(22), strarray(23), strarray(24), strarray(25), strarray(26), strarray(27), strarray(28), strarray(29), strarray(30), strarray(31), strarray(32), strarray(33), strarray(34), strarray(35), strarray(36), strarray(37), strarray(38))

                        End While
                    End Using

                    HourGlass(False)

                End If
            End If

        Catch ex As Exception

            ' Parser errors such as a malformed line, and conversion or index errors, all end here
            ' and leave the toolbar unchanged.
            HourGlass(False)
            MsgBox("The import file could not be read: " & ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub

        End Try

        Dim intCount As Integer


        ' Hides every toolbar item except Accept and Abandon, so the user must choose one of them
        ' before doing anything else. Both handlers reverse this.
        For intCount = 0 To ToolStrip1.Items.Count - 1

            If ToolStrip1.Items.Item(intCount).Name = "ToolStripAccept" Or ToolStrip1.Items.Item(intCount).Name = "ToolStripAbandon" Then
                ToolStrip1.Items.Item(intCount).Visible = True
            Else
                ToolStrip1.Items.Item(intCount).Visible = False
            End If
        Next

        PanelImport.Visible = True


    End Sub


    Private Sub btnRunFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunFilter.Click
        HourGlass(True)
        FilterCallList()
        HourGlass(False)
    End Sub


    ''' <summary>
    ''' Passes the ID of every selected row, with the value 1, to Update_CustDelete one customer at
    ''' a time, then reloads the customers through frmMain and refreshes the count from the view.
    ''' </summary>
    Private Sub ToolStripDeleteCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDeleteCustomer.Click
        HourGlass(True)
        Dim i As Integer
        Dim CustomerID As Integer

        If CustomersDataGrid.SelectedRows.Count > 0 Then
            If MsgBox("Are you sure you want to delete the highlighted customer(s)?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Customers?") = MsgBoxResult.Yes Then
                For i = 0 To CustomersDataGrid.SelectedRows.Count - 1
                    CustomerID = CInt(CustomersDataGrid.SelectedRows.Item(i).Cells("paddedCustID").Value)

                    Me.GetCustomerTableAdapter1.Update_CustDelete(CustomerID, 1)


                Next
                frmMain.RefeshCustomers()
                Count_lbl.Text = CStr(CustomersView.Count) & " customers"
            End If
        End If
        HourGlass(False)
    End Sub


    Private Sub MegaDataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub


    ''' <summary>
    ''' Hides the preview and restores the normal toolbar without writing anything. The preview rows
    ''' stay in the grid until the next import clears them.
    ''' </summary>
    Private Sub ToolStripAbandon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAbandon.Click

        PanelImport.Visible = False
        Dim intCount As Integer

        For intCount = 0 To ToolStrip1.Items.Count - 1

            If ToolStrip1.Items.Item(intCount).Name = "ToolStripAccept" Or ToolStrip1.Items.Item(intCount).Name = "ToolStripAbandon" Then
                ToolStrip1.Items.Item(intCount).Visible = False
            Else
                ToolStrip1.Items.Item(intCount).Visible = True
            End If
        Next


    End Sub

    ''' <summary>
    ''' Reads the preview file again and applies the same defaults and ID checks, then inserts each
    ''' row as it goes. Fields 0–34 plus a trailing 0 create the customer, and fields 35–38 create a
    ''' contact linked to the returned ID. Because each row is written immediately, any stop partway
    ''' through keeps the rows already inserted.
    ''' </summary>
    Private Sub ToolStripAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripAccept.Click


        '' Need to make sure that these groups and SLA's exist in DB

        Dim intCount As Integer
        Dim i As Integer
        Dim CustomerID As Integer

        Try

            HourGlass(True)

            Dim delimiter As String
            ''' Import data from text file

            delimiter = ","

            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(Me.filename)
                MyReader.SetDelimiters(delimiter)


                Dim currentRow As String()

                Dim custGroup As Integer
                Dim SLA As Integer


                While Not MyReader.EndOfData

                    currentRow = MyReader.ReadFields()


                    Dim strarray() As String = New String(0) {}
                    ' Same 40-slot per-line array as in the preview, so the field indexes match
                    ' the preview grid exactly.
                    ReDim strarray(0 To 39)
                    Dim counter As Integer

                    For counter = 0 To currentRow.Length - 1
                        strarray(counter) = currentRow(counter)
                    Next

                    custGroup = CInt(Val(strarray(7)))

                    If custGroup = 0 Then custGroup = 1

                    SLA = CInt(Val(strarray(8)))

                    If SLA = 0 Then SLA = 1

                    ' check to see if the groupID exists in the system:


                    If custGroup <> 1 Then 'If group is the default, then we do not need to check it
                        Dim bolgroup As Boolean = False
                        For i = 0 To UBound(intCustGroup)

                            If custGroup = intCustGroup(i) Then
                                bolgroup = True
                            End If

                        Next
                        If bolgroup = False Then
                            MsgBox("Error found. Customer Group (" & custGroup.ToString & ") is not in your system. Customer = " & strarray(0).ToString & ". Please fix error in your import file and try again. The import will now be aborted.", MsgBoxStyle.Exclamation, "Error")
                            frmMain.RefeshCustomers()
                            HourGlass(False)

                            ' Returns at once, leaving the rows inserted so far in place and the
                            ' import panel and Accept/Abandon toolbar still showing.
                            Exit Sub
                        End If

                    End If

                    ' check to see if the SLA exists in the system:

                    If SLA <> 1 Then 'If SLA is the default, then we do not need to check it
                        Dim bolSLA As Boolean = False
                        For i = 0 To UBound(intSLA)

                            If SLA = intSLA(i) Then
                                bolSLA = True
                            End If

                        Next
                        If bolSLA = False Then

                            MsgBox("Error found. SLA (" & SLA.ToString & ") is not in your system. Customer = " & strarray(0).ToString & ". Please fix error in your import file and try again. The import will now be aborted.", MsgBoxStyle.Exclamation, "Error")
                            frmMain.RefeshCustomers()
                            HourGlass(False)
                            Exit Sub
                        End If


                    End If

                    ' The value returned by InsertCustomer is taken as the new customer's ID and
                    ' used as the foreign key of the contact inserted on the next line.
                    CustomerID = CInt(Me.CustomersTableAdapter.InsertCustomer(strarray(0), strarray(1), strarray(2), strarray(3), strarray(4), strarray(5), strarray(6), custGroup, SLA, strarray(9), strarray(10), strarray(11), strarray(12), strarray(13), strarray(14), strarray(15), strarray(16), strarray(17), strarray(18), strarray(19), strarray(20), strarray(21), strarray(22), strarray(23), strarray(24), strarray(25), strarray(26), strarray(27), strarray(28), strarray(29), strarray(30), strarray(31), strarray(32), strarray(33), strarray(34), 0))
                    Me.Get_Contacts_by_CustomerIDTableAdapter.Insert(strarray(35), CustomerID, strarray(36), strarray(37), strarray(38))


                End While
            End Using
            HourGlass(False)
        Catch ex As Exception
            HourGlass(False)
            MsgBox("The import stopped at an error: " & ex.Message & ". Customers imported before this point have been saved.", MsgBoxStyle.Exclamation, "Error")
        End Try
        ' Runs after both a full import and a caught error. It pushes any pending changes in these
        ' dataset tables, then reloads the customer list.
        Me.Get_Contacts_by_CustomerIDTableAdapter.Update(Me.customersDataSet.Get_Contacts_by_CustomerID)
        Me.CustomersTableAdapter.Update(Me.DSCustomers1.Customers)
        frmMain.RefeshCustomers()

        PanelImport.Visible = False

        ' Reverses the preview toolbar: Accept and Abandon are hidden again and every other item
        ' is shown.
        For intCount = 0 To ToolStrip1.Items.Count - 1

            If ToolStrip1.Items.Item(intCount).Name = "ToolStripAccept" Or ToolStrip1.Items.Item(intCount).Name = "ToolStripAbandon" Then
                ToolStrip1.Items.Item(intCount).Visible = False
            Else
                ToolStrip1.Items.Item(intCount).Visible = True
            End If
        Next

  End Sub
End Class
