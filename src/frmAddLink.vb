''' <summary>
''' Lets the user pick a call, customer or knowledge base article and store it as a link to the
''' record whose ID the form was opened with. Type (1 calls, 2 customers, 3 knowledge base) decides
''' which table Load fills, which grid is shown, which binding source is filtered and which row OK
''' reads. FromWhere decides which of the first three Insert_link arguments carries ID. Each key
''' release in Filter_txt rebuilds a row filter through Construct_Filter. OK inserts the link when a
''' row is current, then closes the form either way.
''' </summary>
Public Class frmAddLink
    Private ID, Type As Integer
    Private bNew As Boolean
    ''' <summary>
    ''' Holds 1, 2 or 3; ID goes into that position among Insert_link's first three arguments, and
    ''' the other two get 0.
    ''' </summary>
    Private FromWhere As Integer

    Public Sub New(ByVal ID As Integer, ByVal Type As Integer, ByVal FromWhere As Integer)

        InitializeComponent()
        Me.ID = ID
        Me.Type = Type
        Me.FromWhere = FromWhere

        ' Set before any Fill, so rows loaded into DSCalls are not rejected for breaking the
        ' dataset's constraints.
        Me.DSCalls.EnforceConstraints = False

    End Sub

    ''' <summary>
    ''' Only the table for the current Type is filled; any other Type value leaves every grid as it
    ''' is and every table empty.
    ''' </summary>
    Private Sub frmAddLink_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Type = 1 Then
            CallsGrid.Visible = True
            GetcallsTableAdapter.Fill(Me.DSCalls.getcalls)
            CallsGrid.Visible = True
        End If
        If Type = 2 Then
            CustomersTableAdapter.Fill(Me.DSCustomers.Customers)
            CustomerGrid.Visible = True
        End If
        If Type = 3 Then
            KbaseTableAdapter.Fill(Me.KBase._Kbase)
            KBGrid.Visible = True
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' bGo turns False when the chosen list has no current row, for example when the filter
        ' matches nothing; then no link is written.
        Dim bGo As Boolean
        bGo = True
        If Type = 1 Then
            If GetcallsBindingSource.Current Is Nothing Then bGo = False
        End If
        If Type = 2 Then
            If CustomersBindingSource.Current Is Nothing Then bGo = False
        End If
        If Type = 3 Then
            If KbaseBindingSource.Current Is Nothing Then bGo = False
        End If
        If bGo = True Then
            ' Example: FromWhere 2, ID 15, Type 3 runs Insert_link(15, 0, 0, "KB", Val(KB_ID), "KB
            ' Heading: " + Heading).
            If FromWhere = 1 Then
                If Type = 1 Then
                    ' CALLID is passed as read, while CUSTID and KB_ID go through Val, which turns
                    ' text that does not start with a number into 0.
                    LinksTableAdapter.Insert_link(0, ID, 0, "CALL", GetcallsBindingSource.Current.item("CALLID"), "Customer: " + GetcallsBindingSource.Current.item("CustomerName") + ", Call heading: " + GetcallsBindingSource.Current.item("CallHeading"))
                End If
                If Type = 2 Then
                    LinksTableAdapter.Insert_link(0, ID, 0, "CUST", Val(CustomersBindingSource.Current.item("CUSTID")), "Customer: " + CustomersBindingSource.Current.item("CustomerName"))
                End If
                If Type = 3 Then
                    LinksTableAdapter.Insert_link(0, ID, 0, "KB", Val(KbaseBindingSource.Current.item("KB_ID")), "KB Heading: " + KbaseBindingSource.Current.item("Heading"))
                End If
            End If
            If FromWhere = 2 Then
                If Type = 1 Then
                    LinksTableAdapter.Insert_link(ID, 0, 0, "CALL", GetcallsBindingSource.Current.item("CALLID"), "Customer: " + GetcallsBindingSource.Current.item("CustomerName") + ", Call heading: " + GetcallsBindingSource.Current.item("CallHeading"))
                End If
                If Type = 2 Then
                    LinksTableAdapter.Insert_link(ID, 0, 0, "CUST", Val(CustomersBindingSource.Current.item("CUSTID")), "Customer: " + CustomersBindingSource.Current.item("CustomerName"))
                End If
                If Type = 3 Then
                    LinksTableAdapter.Insert_link(ID, 0, 0, "KB", Val(KbaseBindingSource.Current.item("KB_ID")), "KB Heading: " + KbaseBindingSource.Current.item("Heading"))
                End If
            End If
            If FromWhere = 3 Then
                If Type = 1 Then
                    LinksTableAdapter.Insert_link(0, 0, ID, "CALL", GetcallsBindingSource.Current.item("CALLID"), "Customer: " + GetcallsBindingSource.Current.item("CustomerName") + ", Call heading: " + GetcallsBindingSource.Current.item("CallHeading"))
                End If
                If Type = 2 Then
                    LinksTableAdapter.Insert_link(0, 0, ID, "CUST", Val(CustomersBindingSource.Current.item("CUSTID")), "Customer: " + CustomersBindingSource.Current.item("CustomerName"))
                End If
                If Type = 3 Then
                    LinksTableAdapter.Insert_link(0, 0, ID, "KB", Val(KbaseBindingSource.Current.item("KB_ID")), "KB Heading: " + KbaseBindingSource.Current.item("Heading"))
                End If
            End If
            ' After the insert, any pending edit on the links binding source is ended and
            ' DSCall.Links is saved through the same adapter.
            LinksBindingSource.EndEdit()
            LinksTableAdapter.Update(Me.DSCall.Links)
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a RowFilter that ORs one test per column inside parentheses, or returns an empty
    ''' string so an empty box shows every row. DateTime columns are never tested. Numeric text is
    ''' compared with = on Int32 and Decimal columns and matched with Like on the rest; other text
    ''' is matched with Like on non-numeric columns only. Example: columns CALLID (Int32) and
    ''' CallHeading (String) with text 42 give "(CALLID =" + NumericFilterText("42") + " or
    ''' CallHeading Like '*42*')".
    ''' </summary>
    Private Function Construct_Filter(ByVal SourceTable As System.Data.DataTable)
        Dim strColName, strFilter As String
        Dim col As DataColumn
        If Filter_txt.Text <> "" Then
            Dim strColType As String
            strFilter = ""
            For Each col In SourceTable.Columns
                strColName = col.ColumnName.ToString
                strColType = col.DataType.Name
                If strColType <> "DateTime" Then
                    If IsNumeric(Filter_txt.Text) Then
                        If strColType = "Int32" Or strColType = "Decimal" Or strColType = "DateTime" Then
                            If strFilter <> "" Then
                                strFilter = strFilter + " or "
                            Else
                                strFilter = "("
                            End If
                            strFilter = strFilter + strColName + " =" + NumericFilterText(Filter_txt.Text)

                        Else
                            If strFilter <> "" Then
                                strFilter = strFilter + " or "
                            Else
                                strFilter = "("
                            End If

                            ' Quotes are doubled so a typed apostrophe stays inside the string
                            ' literal of the Like pattern, and Like's own characters are bracketed.
                            strFilter = strFilter + strColName + " Like '*" + EscapeLikeText(Filter_txt.Text) + "*'"
                        End If
                    Else
                        If strColType <> "Int32" And strColType <> "Decimal" And strColType <> "DateTime" Then
                            If strFilter <> "" Then
                                strFilter = strFilter + " or "
                            Else
                                strFilter = "("
                            End If
                            strFilter = strFilter + strColName + " Like '*" + EscapeLikeText(Filter_txt.Text) + "*'"
                        End If

                    End If
                End If
            Next
            strFilter = strFilter + ")"
        Else
            strFilter = ""
        End If
        Return strFilter
    End Function

    Private Sub Filter_txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Filter_txt.KeyPress
        ' An asterisk is the Like wildcard in the patterns built above, so typed asterisks are
        ' replaced before they reach the box.
        If e.KeyChar = "*" Then e.KeyChar = Nothing
    End Sub

    ''' <summary>
    ''' Filters the list that matches Type and shows how many rows remain visible after the filter.
    ''' </summary>
    Private Sub FilterCallList()
        If Type = 1 Then
            GetcallsBindingSource.Filter = Construct_Filter(Me.DSCalls.getcalls)
            count_lbl.Text = GetcallsBindingSource.Count & " Calls"
        End If
        If Type = 2 Then
            CustomersBindingSource.Filter = Construct_Filter(Me.DSCustomers.Customers)
            count_lbl.Text = CustomersBindingSource.Count & " Customers"
        End If
        If Type = 3 Then
            KbaseBindingSource.Filter = Construct_Filter(Me.KBase._Kbase)
            count_lbl.Text = KbaseBindingSource.Count & " Knowledge Base Articles"
        End If
    End Sub

    ''' <summary>
    ''' Runs on every key release, including keys that leave the text unchanged, and each run
    ''' filters the whole table again.
    ''' </summary>
    Private Sub Filter_txt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Filter_txt.KeyUp
        FilterCallList()
    End Sub
End Class
