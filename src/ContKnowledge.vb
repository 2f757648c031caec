Public Class ContKnowledge
    ' Call knowledge base and allow it to be filtered - founed at code project
    Dim dv As DataView
    Dim KnowledgeView As DataView
    Private Sub ContKnowledge_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' ClearBeforeFill is set, so this and later fills replace the rows rather than append.
        Me.KbaseTableAdapter.Fill(Me.KBase._Kbase)
        ' Display Count
        Count_lbl.Text = CStr(KbaseBindingSource.Count) & " Knowledge Base Articles"
        ' Make selected results invisible
        Selected_results.Visible = False
    End Sub

    Function CountTotal(ByVal [String] As String, ByVal Chars As String) As Integer
        Dim Counter = 0
        ' Steps forward by the length of Chars, so only matches that start at a multiple of that
        ' length are counted, ignoring case: "abab" with "ab" gives 2, but "xabab" with "ab" gives
        ' 0.
        For Index As Integer = 0 To [String].Length - 1 Step Chars.Length
            If Index + Chars.Length <= [String].Length AndAlso String.Compare([String].Substring(Index, Chars.Length), Chars, True) = 0 Then
                Counter += 1
            End If
        Next
        Return Counter
    End Function
    ''' <summary>
    ''' Each eligible column's own filter is set on KbaseBindingSource just long enough to count its
    ''' hits for the buttons. The returned string ORs all those filters inside parentheses. An empty
    ''' filter box returns "", which clears the filter.
    ''' </summary>
    Private Function Construct_Filter()
        ' Function to crreate the filter query to use in KbaseBindingSource.Filter
        Dim ColumnName As String
        Dim col As DataColumn
        Dim intOut As Integer
        Dim DataType As String
        Dim FltText As String
        ' Clear selected Results buttons
        If Filter_txt.Text <> "" Then
            FltText = ""
            Clear_Command_buttons()
            For Each col In KBase._Kbase.Columns
                ' ColumnName = col.ColumName that you want
                ColumnName = col.ColumnName.ToString
                ' DataType = col.DataType.Name that you want
                DataType = col.DataType.Name
                ' Do not filter on date time fields 
                If DataType <> "DateTime" Then
                    ' Numeric input is matched with = against Int32 and Decimal columns and with
                    ' Like against text columns. Non-numeric input is matched only against text
                    ' columns.
                    If IsNumeric(Filter_txt.Text) Then
                        ' Search numeric fields
                        If DataType = "Int32" Or DataType = "Decimal" Or DataType = "DateTime" Then
                            If FltText <> "" Then FltText = FltText & " or " Else FltText = "("
                            ' FltText to hold the sql filter statement
                            FltText = FltText & ColumnName & " =" & NumericFilterText(Filter_txt.Text)
                            ' set KbaseBindingSource to the filtered data 
                            KbaseBindingSource.Filter = ColumnName & " =" & NumericFilterText(Filter_txt.Text)
                            ' count rows the filtering returns
                            intOut = KbaseBindingSource.Count
                            ' Add ToolBar button
                            If intOut > 0 Then
                                ' The button Name carries the column name that
                                ' Selected_results_ItemClicked matches on. Str adds a leading
                                ' space for positive numbers, so 3 hits shows "Heading ( 3)".
                                Selected_results.Items.Add(ColumnName & " " & "(" & Str(intOut) & ")")
                                ' set name of toolbar command button to the column name 
                                Selected_results.Items(Selected_results.Items.Count - 1).Name = ColumnName
                            End If
                        Else
                            ' Search non numeric fields
                            If FltText <> "" Then FltText = FltText & " or " Else FltText = "("
                            ' Single quotes are doubled so the Like literal stays closed, e.g.
                            ' O'Brien becomes 'O''Brien'.
                            FltText = FltText & ColumnName & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'"
                            ' set KbaseBindingSource to the filtered data 
                            KbaseBindingSource.Filter = ColumnName & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'"
                            ' count rows the filtering returns
                            intOut = KbaseBindingSource.Count
                            ' Add ToolBar button
                            If intOut > 0 Then
                                Selected_results.Items.Add(ColumnName & " " & "(" & Str(intOut) & ")")
                                ' set name of toolbar command button to the column name 
                                Selected_results.Items(Selected_results.Items.Count - 1).Name = ColumnName
                            End If
                        End If
                    Else
                        ' Search all text
                        If DataType <> "Int32" And DataType <> "Decimal" And DataType <> "DateTime" Then
                            If FltText <> "" Then FltText = FltText & " or " Else FltText = "("
                            FltText = FltText & ColumnName & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'"
                            ' set KbaseBindingSource to the filtered data 
                            KbaseBindingSource.Filter = ColumnName & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'"
                            ' count rows the filtering returns
                            intOut = KbaseBindingSource.Count
                            ' Add ToolBar button
                            If intOut > 0 Then
                                Selected_results.Items.Add(ColumnName & " " & "(" & Str(intOut) & ")")
                                ' set name of toolbar command button to the column name 
                                Selected_results.Items(Selected_results.Items.Count - 1).Name = ColumnName
                            End If
                        End If
                    End If
                End If
            Next
            FltText = FltText & ")"
        Else ' set filter to "if blank then clear 
            FltText = ""
            Selected_results.Visible = False
        End If

        Construct_Filter = FltText
    End Function

    Private Sub Clear_Command_buttons()
        Dim intCount As Integer
        ' Count is read once before the loop. Each pass disposes whatever is at index 1, because
        ' disposing an item takes it off the strip and the later ones shift down. Item 0, the All
        ' button, is kept.
        For intCount = 1 To Selected_results.Items.Count - 1
            Selected_results.Items.Item(1).Dispose()
        Next intCount
    End Sub

    Private Sub Filter_txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Filter_txt.KeyPress
        ' A typed '*' is dropped because it is a wildcard inside the Like pattern, which already
        ' wraps the text in '*'.
        If e.KeyChar = "*" Then
            e.KeyChar = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Construct_Filter leaves the last single-column filter in place, so the combined filter must
    ''' be assigned before any count is read.
    ''' </summary>
    Private Sub FilterCallList()
        ' Runs the filter
        ' Filter the list (must insert this into the text changed event for the filter box.)
        KbaseBindingSource.Filter = Construct_Filter()
        ' Display the number of items found with the "All" button
        All_cmd.Text = "All (" & Str(KbaseBindingSource.Count) & ")"
        ' make selected results invisible if the Filter is blank
        If Filter_txt.Text = "" Then
            Selected_results.Visible = False
        Else
            If Selected_results.Visible = False Then
                Selected_results.Visible = True
            End If
        End If
        ' Display Count
        Count_lbl.Text = CStr(KbaseBindingSource.Count) & " Knowledge Base Articles"
    End Sub
    ''' <summary>
    ''' Runs on every key release, including arrow keys, and rescans every column each time.
    ''' </summary>
    Private Sub Filter_txt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Filter_txt.KeyUp
        FilterCallList()
    End Sub

    ''' <summary>
    ''' Reapplies the combined filter, undoing any single-column selection.
    ''' </summary>
    Private Sub All_cmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles All_cmd.Click
        FilterCallList()
    End Sub


    ''' <summary>
    ''' Narrows the grid to the clicked column's filter only. The All button's name matches no
    ''' column, so it is handled by All_cmd_Click instead.
    ''' </summary>
    Private Sub Selected_results_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Selected_results.ItemClicked
        Dim ColumnName As String
        Dim col As DataColumn
        Dim DataType As String
        Dim strItemName As String
        ' Get the name of the button clicked 
        strItemName = e.ClickedItem.Name
        For Each col In KBase._Kbase.Columns
            ColumnName = col.ColumnName.ToString
            DataType = col.DataType.Name
            ' Do not filter on date time fields 
            If strItemName = ColumnName AndAlso DataType <> "DateTime" Then
                If IsNumeric(Filter_txt.Text) Then
                    ' numeric filds
                    If DataType = "Int32" Or DataType = "Decimal" Or DataType = "DateTime" Then
                        KbaseBindingSource.Filter = ColumnName & " =" & NumericFilterText(Filter_txt.Text)
                    Else
                        ' non-numeric fields
                        KbaseBindingSource.Filter = ColumnName & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'"
                    End If
                Else
                    ' Search all text
                    If DataType <> "Int32" And DataType <> "Decimal" And DataType <> "DateTime" Then
                        ' set KbaseBindingSource to the filtered data 
                        KbaseBindingSource.Filter = ColumnName & " Like '*" & EscapeLikeText(Filter_txt.Text) & "*'"
                    End If
                End If
            End If
        Next
        ' Display Count
        Count_lbl.Text = CStr(KbaseBindingSource.Count) & " Knowledge Base Articles"

    End Sub

    Private Sub cmdOpenKbase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenKbase.Click
        Open_Kbase()

    End Sub
    Private Sub Open_Kbase()
        ' Current is Nothing when the table is empty or the filter matched no rows.
        If KbaseBindingSource.Current IsNot Nothing Then

            frmMain.Open_Kbase(KbaseBindingSource.Current.item("KB_ID"), False)
            ' refresh list 
            KbaseTableAdapter.Fill(Me.KBase._Kbase)
        End If
    End Sub

    Private Sub cmdNewKbase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNewKbase.Click

        ' Insert blank record and open it 
        Dim Result As Integer
        ' Creator and amender are both the current analyst, with the same time. The result is
        ' passed to Open_Kbase as the article id.
        Result = KbaseTableAdapter.Insert_Kbase("", "", "", frmMain.CurrentUser.AnalystName, Now, frmMain.CurrentUser.AnalystName, Now)
        ' Open datagrid
        frmMain.Open_Kbase(Result, True)

        ' refresh list 
        KbaseTableAdapter.Fill(Me.KBase._Kbase)

    End Sub

    Public Sub refresh_List()
        ' refresh list 
        KbaseTableAdapter.Fill(Me.KBase._Kbase)

    End Sub

    Private Sub cmdDeleteKbase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDeleteKbase.Click
        If KbaseBindingSource.Current IsNot Nothing Then

            Dim ans As MsgBoxResult
            ans = MsgBox("Are you sure you want to delete the highlighted line?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete?")
            If ans = MsgBoxResult.Yes Then
                ' The row is removed through the adapter. This method does not refill the grid
                ' itself.
                KbaseTableAdapter.Delete_Kbase(KbaseBindingSource.Current.item("KB_ID"))
                frmMain.RefreshKnowleadge()
            End If
        End If

    End Sub

    Private Sub MegaDataGridView1_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MegaDataGridView1.CellContentDoubleClick
        Open_Kbase()
    End Sub
End Class
