' Builds a label and an input control at run time for each enabled row of a field-configuration
' view, binds each control to the named column of the form's binding source, and lays them out in
' columns inside the panel. Four parallel arrays, indexed by the configuration row's position,
' hold the labels, controls, dropdown views and date bindings. Type 1 makes a dropdown list filled
' from a filtered view of dropdown values, type 2 makes a date picker whose null or unparseable
' bound text is shown blank, and any other type makes a text box. Set the panel's height before
' calling InitialiseFields, because that height decides when the layout wraps to a new column.
Imports System.Windows.Forms
Imports System.Drawing

Public Class CustomFieldPanel

    '***************************************************************************************************
    '* Displays the Custom Fields configured for the current screen/module and handles their databinding
    '***************************************************************************************************

    Friend CustomLabels() As System.Windows.Forms.Label
    Friend CustomControls() As System.Windows.Forms.Control
    Friend CustomViews() As System.Data.DataView
    Friend dataBindings() As System.Windows.Forms.Binding

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Sub InitialiseFields(ByVal dvwFieldConfig As DataView, _
                         ByVal formBindingSource As BindingSource)

        Dim intXPos As Integer = 4
        Dim intYPos As Integer = 3
        Dim intCounter As Integer
        Dim intLowerBound As Integer
        Dim intUpperBound As Integer

        ' This is a count, not an upper bound, so the arrays are sized Count - 1 to make index i
        ' match config row i; an empty view gives zero-length arrays and the loop does not run.
        intUpperBound = dvwFieldConfig.Count()

        ReDim CustomLabels(intUpperBound - 1), _
              CustomControls(intUpperBound - 1), _
              CustomViews(intUpperBound - 1), _
              dataBindings(intUpperBound - 1)

        ' intLowerBound is never assigned, so the loop starts at zero.
        For intCounter = intLowerBound To (intUpperBound - 1)

            If dvwFieldConfig(intCounter).Item("Enabled") = True Then
                CustomLabels(intCounter) = New System.Windows.Forms.Label()

                Select Case dvwFieldConfig(intCounter).Item("type")
                    Case 1  'Dropdown
                        CustomControls(intCounter) = New System.Windows.Forms.ComboBox()
                        CustomViews(intCounter) = New DataView(frmMain.DsCustomFields1.DropDownValues)
                        ' With a null DROPDOWN_ID the combo box is still created and placed, but
                        ' it gets no data source and no binding.
                        If Not IsDBNull(dvwFieldConfig(intCounter).Item("DROPDOWN_ID")) Then
                            ' The filter is built from the row's value, so a DROPDOWN_ID of 7
                            ' gives "DROPDOWN_ID = 7" and only that list's values are shown.
                            CustomViews(intCounter).RowFilter = "DROPDOWN_ID = " & _
                                                                dvwFieldConfig(intCounter).Item("DROPDOWN_ID")
                            With CType(CustomControls(intCounter), ComboBox)
                                .DataSource = CustomViews(intCounter)
                                .DisplayMember = "Text"
                                .ValueMember = "Value"
                                .DropDownStyle = ComboBoxStyle.DropDownList
                                .MaxLength = 50
                            End With
                            CustomControls(intCounter).DataBindings.Add("SelectedValue", formBindingSource, dvwFieldConfig(intCounter).Item("DATAFIELD").ToString)
                        End If
                    Case 2    'Date
                        CustomControls(intCounter) = New System.Windows.Forms.DateTimePicker()
                        ' The binding is kept so that its Format event can be hooked below; the
                        ' other control types do not keep their bindings.
                        dataBindings(intCounter) = CustomControls(intCounter).DataBindings.Add("Text", formBindingSource, dvwFieldConfig(intCounter).Item("DATAFIELD").ToString)
                        AddHandler dataBindings(intCounter).Format, AddressOf dataBinding_Format
                    Case Else
                        CustomControls(intCounter) = New System.Windows.Forms.TextBox
                        CType(CustomControls(intCounter), TextBox).MaxLength = 50
                        CustomControls(intCounter).DataBindings.Add("Text", formBindingSource, dvwFieldConfig(intCounter).Item("DATAFIELD").ToString)
                End Select

                With CustomLabels(intCounter)
                    .Location = New System.Drawing.Point(intXPos, intYPos)
                    .Width = 85
                    .AutoSize = False
                    .TextAlign = Drawing.ContentAlignment.MiddleLeft
                    .Text = dvwFieldConfig(intCounter).Item("Text").ToString
                End With

                With CustomControls(intCounter)
                    .Location = New System.Drawing.Point(intXPos + CustomLabels(intCounter).Width, intYPos)
                    .Width = 120
                    .Text = ""
                End With

                ' Example with a label height of 23 and a panel height of 100: y goes 3, 31, 59,
                ' 87. Since 87 + 23 > 100, y resets to 5 and x moves by 85 + 120 + 5 = 210. Later
                ' columns therefore start at 5, not 3.
                intYPos += CustomLabels(intCounter).Height + 5
                'Unusually small (or large) heights can cause trouble
                If intYPos + CustomLabels(intCounter).Height > Me.Height Then
                    'Move along as the panel (or form) isn't too high yet
                    intYPos = 5
                    intXPos += CustomLabels(intCounter).Width + _
                               CustomControls(intCounter).Width + 5
                End If
            End If
        Next

        Me.Controls.AddRange(CustomLabels)
        Me.Controls.AddRange(CustomControls)

    End Sub

    ''' <summary>
    ''' Handles Format for the date bindings only. A DBNull value, or any value that
    ''' DateTime.TryParse rejects after string conversion, is shown as empty text; parseable values
    ''' pass through unchanged.
    ''' </summary>
    Private Sub dataBinding_Format(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)

        If TypeOf (e.Value) Is System.DBNull Then
            e.Value = ""
        Else
            Dim dateString As String = e.Value
            Dim newDate As DateTime
            'Throw out invalid date values
            If Not DateTime.TryParse(dateString, newDate) Then
                e.Value = ""
            End If

        End If

    End Sub

End Class
