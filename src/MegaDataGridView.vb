''' <summary>
''' Configures a data grid with fixed read-only, full-row-select styling, and lets its column layout
''' be saved and restored as lists of ColumnSetting. GetColumns captures each column's name, width,
''' display order, fill weight and bound property. SetColumns rebuilds the columns from such a list,
''' and ShowFieldChooser opens FieldChooser on this grid.
''' </summary>
Public Class MegaDataGridView

    ''' <summary>
    ''' Settings come out in the Columns collection's order. The on-screen order is carried
    ''' separately in DisplayIndex.
    ''' </summary>
    Public Function GetColumns() As List(Of ColumnSetting)
        Dim je As List(Of ColumnSetting) = New List(Of ColumnSetting)
        Dim oColumn As DataGridViewColumn
        Dim setting As ColumnSetting
        For Each oColumn In Columns
            setting = New ColumnSetting
            setting.Name = oColumn.Name
            setting.Width = oColumn.Width
            setting.DisplayIndex = oColumn.DisplayIndex
            setting.FillWeight = oColumn.FillWeight
            setting.DataPropertyName = oColumn.DataPropertyName
            je.Add(setting)
        Next
        Return je
    End Function

    ''' <summary>
    ''' Nothing leaves the columns untouched, while an empty list removes them all. Every restored
    ''' column becomes a DataGridViewTextBoxColumn, whatever its type was before.
    ''' </summary>
    Public Sub SetColumns(ByVal value As List(Of ColumnSetting))
        Dim setting As ColumnSetting
        Dim oColumn As DataGridViewColumn
        If value IsNot Nothing Then
            Columns.Clear()
            For Each setting In value
                oColumn = New DataGridViewTextBoxColumn
                oColumn.Name = setting.Name
                oColumn.Width = setting.Width
                oColumn.DisplayIndex = setting.DisplayIndex
                oColumn.FillWeight = setting.FillWeight
                oColumn.DataPropertyName = setting.DataPropertyName
                Columns.Add(oColumn)
            Next
        End If
    End Sub

    Public Sub ShowFieldChooser()
        ' Passes this grid to the FieldChooser, which is shown modally.
        Dim frm As New FieldChooser(Me)
        frm.ShowDialog()
    End Sub

    

    Public Sub New()
        InitializeComponent()

        Dim sty As New DataGridViewCellStyle
        Me.AllowUserToAddRows = False
        Me.AllowUserToDeleteRows = False
        Me.AllowUserToOrderColumns = True
        Me.AllowUserToResizeRows = False
        ' With auto-generation off, only columns defined here or through SetColumns appear, and
        ' they are filled through their DataPropertyName.
        Me.AutoGenerateColumns = False
        ' In Fill mode, widths follow FillWeight proportions. Weights of 100 and 50 split the
        ' width 2:1.
        Me.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        Me.BackgroundColor = System.Drawing.Color.White
        Me.BorderStyle = BorderStyle.Fixed3D
        Me.CellBorderStyle = DataGridViewCellBorderStyle.None
        sty.Alignment = DataGridViewContentAlignment.MiddleLeft
        sty.BackColor = SystemColors.Control
        sty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        sty.ForeColor = SystemColors.WindowText
        sty.SelectionBackColor = SystemColors.Highlight
        sty.SelectionForeColor = SystemColors.HighlightText
        sty.WrapMode = DataGridViewTriState.[False]
        Me.ColumnHeadersDefaultCellStyle = sty
        Me.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize

        Me.MultiSelect = False
        Me.ReadOnly = True
        Me.RowHeadersVisible = False
        Me.SelectionMode = DataGridViewSelectionMode.FullRowSelect

    End Sub
End Class
