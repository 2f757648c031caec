<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContCalls
    Inherits TD.SandDock.UserTabbedDocument

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContCalls))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DataGrid_calls = New System.Windows.Forms.DataGridView
        Me.CallLoggedDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PaddedCallID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Traffic = New System.Windows.Forms.DataGridViewImageColumn
        Me.Elapsed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.slahours = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SeverityID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SeverityName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallHeading = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallAnalystName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallGroupName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCalls = New LorriLix.DSCalls
        Me.Selected_results = New System.Windows.Forms.ToolStrip
        Me.All_cmd = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.cboAnalyst = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.cboGroups = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.mnuReassign = New System.Windows.Forms.ToolStripDropDownButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.Filter_txt = New System.Windows.Forms.ToolStripTextBox
        Me.btnRunFilter = New System.Windows.Forms.ToolStripButton
        Me.Count_lbl = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ReassignContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Reassign = New System.Windows.Forms.ToolStripMenuItem
        Me.GetcallsTableAdapter = New LorriLix.DSCallsTableAdapters.getcallsTableAdapter
        Me.AnalystsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupsTableAdapter = New LorriLix.DSCallsTableAdapters.GroupsTableAdapter
        Me.UsersTableAdapter = New LorriLix.DSCallsTableAdapters.UsersTableAdapter
        Me.GetCallNotesTableAdapter = New LorriLix.DSCallTableAdapters.GetCallNotesTableAdapter
        Me.Panel1.SuspendLayout()
        CType(Me.DataGrid_calls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CallsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCalls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Selected_results.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ReassignContextMenu.SuspendLayout()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnalystsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.Controls.Add(Me.DataGrid_calls)
        Me.Panel1.Controls.Add(Me.Selected_results)
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(880, 573)
        Me.Panel1.TabIndex = 0
        '
        'DataGrid_calls
        '
        Me.DataGrid_calls.AllowUserToAddRows = False
        Me.DataGrid_calls.AllowUserToDeleteRows = False
        Me.DataGrid_calls.AllowUserToOrderColumns = True
        Me.DataGrid_calls.AllowUserToResizeRows = False
        Me.DataGrid_calls.AutoGenerateColumns = False
        Me.DataGrid_calls.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_calls.BackgroundColor = System.Drawing.Color.White
        Me.DataGrid_calls.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGrid_calls.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_calls.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGrid_calls.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_calls.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CallLoggedDate, Me.PaddedCallID, Me.Traffic, Me.Elapsed, Me.slahours, Me.CustomerID, Me.CustomerName, Me.SeverityID, Me.SeverityName, Me.CallHeading, Me.CallAnalystName, Me.CallGroupName})
        Me.DataGrid_calls.DataSource = Me.CallsBindingSource
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGrid_calls.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGrid_calls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid_calls.Location = New System.Drawing.Point(0, 50)
        Me.DataGrid_calls.MultiSelect = False
        Me.DataGrid_calls.Name = "DataGrid_calls"
        Me.DataGrid_calls.ReadOnly = True
        Me.DataGrid_calls.RowHeadersVisible = False
        Me.DataGrid_calls.RowTemplate.Height = 18
        Me.DataGrid_calls.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_calls.Size = New System.Drawing.Size(880, 523)
        Me.DataGrid_calls.TabIndex = 38
        '
        'CallLoggedDate
        '
        Me.CallLoggedDate.DataPropertyName = "CallLoggedDate"
        Me.CallLoggedDate.FillWeight = 120.0!
        Me.CallLoggedDate.HeaderText = "Date"
        Me.CallLoggedDate.Name = "CallLoggedDate"
        Me.CallLoggedDate.ReadOnly = True
        '
        'PaddedCallID
        '
        Me.PaddedCallID.DataPropertyName = "PaddedCallID"
        Me.PaddedCallID.FillWeight = 85.0!
        Me.PaddedCallID.HeaderText = "Call ID"
        Me.PaddedCallID.Name = "PaddedCallID"
        Me.PaddedCallID.ReadOnly = True
        '
        'Traffic
        '
        Me.Traffic.FillWeight = 20.0!
        Me.Traffic.HeaderText = ""
        Me.Traffic.Name = "Traffic"
        Me.Traffic.ReadOnly = True
        Me.Traffic.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Traffic.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Elapsed
        '
        Me.Elapsed.FillWeight = 90.0!
        Me.Elapsed.HeaderText = "Elapsed"
        Me.Elapsed.Name = "Elapsed"
        Me.Elapsed.ReadOnly = True
        '
        'slahours
        '
        Me.slahours.DataPropertyName = "slahours"
        Me.slahours.FillWeight = 50.0!
        Me.slahours.HeaderText = "Hours"
        Me.slahours.Name = "slahours"
        Me.slahours.ReadOnly = True
        '
        'CustomerID
        '
        Me.CustomerID.DataPropertyName = "CustomerID"
        DataGridViewCellStyle6.Format = "000000"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.CustomerID.DefaultCellStyle = DataGridViewCellStyle6
        Me.CustomerID.FillWeight = 90.0!
        Me.CustomerID.HeaderText = "Cust ID"
        Me.CustomerID.Name = "CustomerID"
        Me.CustomerID.ReadOnly = True
        '
        'CustomerName
        '
        Me.CustomerName.DataPropertyName = "CustomerName"
        Me.CustomerName.FillWeight = 140.0!
        Me.CustomerName.HeaderText = "Customer"
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.ReadOnly = True
        '
        'SeverityID
        '
        Me.SeverityID.DataPropertyName = "SeverityID"
        Me.SeverityID.HeaderText = "SeverityID"
        Me.SeverityID.Name = "SeverityID"
        Me.SeverityID.ReadOnly = True
        Me.SeverityID.Visible = False
        '
        'SeverityName
        '
        Me.SeverityName.DataPropertyName = "SeverityName"
        Me.SeverityName.HeaderText = "Severity"
        Me.SeverityName.Name = "SeverityName"
        Me.SeverityName.ReadOnly = True
        '
        'CallHeading
        '
        Me.CallHeading.DataPropertyName = "CallHeading"
        Me.CallHeading.FillWeight = 140.0!
        Me.CallHeading.HeaderText = "Heading"
        Me.CallHeading.Name = "CallHeading"
        Me.CallHeading.ReadOnly = True
        '
        'CallAnalystName
        '
        Me.CallAnalystName.DataPropertyName = "CallAnalystName"
        Me.CallAnalystName.HeaderText = "Analyst"
        Me.CallAnalystName.Name = "CallAnalystName"
        Me.CallAnalystName.ReadOnly = True
        '
        'CallGroupName
        '
        Me.CallGroupName.DataPropertyName = "CallGroupName"
        Me.CallGroupName.HeaderText = "Group"
        Me.CallGroupName.Name = "CallGroupName"
        Me.CallGroupName.ReadOnly = True
        '
        'CallsBindingSource
        '
        Me.CallsBindingSource.DataMember = "getcalls"
        Me.CallsBindingSource.DataSource = Me.DsCalls
        '
        'DsCalls
        '
        Me.DsCalls.DataSetName = "DSCalls"
        Me.DsCalls.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Selected_results
        '
        Me.Selected_results.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.All_cmd})
        Me.Selected_results.Location = New System.Drawing.Point(0, 25)
        Me.Selected_results.Name = "Selected_results"
        Me.Selected_results.Size = New System.Drawing.Size(880, 25)
        Me.Selected_results.TabIndex = 37
        Me.Selected_results.Text = "ToolStrip2"
        '
        'All_cmd
        '
        Me.All_cmd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.All_cmd.Image = CType(resources.GetObject("All_cmd.Image"), System.Drawing.Image)
        Me.All_cmd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.All_cmd.Name = "All_cmd"
        Me.All_cmd.Size = New System.Drawing.Size(23, 22)
        Me.All_cmd.Text = "All"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cboAnalyst, Me.ToolStripLabel2, Me.cboGroups, Me.ToolStripLabel1, Me.ToolStripButton1, Me.mnuReassign, Me.ToolStripSeparator1, Me.ToolStripLabel3, Me.Filter_txt, Me.btnRunFilter, Me.Count_lbl, Me.ToolStripSeparator2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(880, 25)
        Me.ToolStrip1.TabIndex = 36
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'cboAnalyst
        '
        Me.cboAnalyst.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cboAnalyst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAnalyst.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cboAnalyst.Name = "cboAnalyst"
        Me.cboAnalyst.Size = New System.Drawing.Size(150, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(43, 22)
        Me.ToolStripLabel2.Text = "Analyst"
        '
        'cboGroups
        '
        Me.cboGroups.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cboGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGroups.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cboGroups.Name = "cboGroups"
        Me.cboGroups.Size = New System.Drawing.Size(150, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(36, 22)
        Me.ToolStripLabel1.Text = "Group"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(73, 22)
        Me.ToolStripButton1.Text = "Open Call"
        '
        'mnuReassign
        '
        Me.mnuReassign.Image = CType(resources.GetObject("mnuReassign.Image"), System.Drawing.Image)
        Me.mnuReassign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuReassign.Name = "mnuReassign"
        Me.mnuReassign.Size = New System.Drawing.Size(99, 22)
        Me.mnuReassign.Text = "Reassign Call"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel3.Text = "Filter:"
        '
        'Filter_txt
        '
        Me.Filter_txt.Name = "Filter_txt"
        Me.Filter_txt.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        Me.Filter_txt.Size = New System.Drawing.Size(150, 25)
        ' Mono lays a tool strip's text box out at its preferred width, which is 0 while it is empty.
        '
        'btnRunFilter
        '
        Me.btnRunFilter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRunFilter.Image = CType(resources.GetObject("btnRunFilter.Image"), System.Drawing.Image)
        Me.btnRunFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRunFilter.Name = "btnRunFilter"
        Me.btnRunFilter.Size = New System.Drawing.Size(23, 22)
        Me.btnRunFilter.Text = "Run Filter"
        '
        'Count_lbl
        '
        Me.Count_lbl.Name = "Count_lbl"
        Me.Count_lbl.Size = New System.Drawing.Size(29, 22)
        Me.Count_lbl.Text = "Calls"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "LED-Square-Red.bmp")
        Me.ImageList1.Images.SetKeyName(1, "LED-Square-Amber.bmp")
        Me.ImageList1.Images.SetKeyName(2, "LED-Square-Green.bmp")
        '
        'ReassignContextMenu
        '
        Me.ReassignContextMenu.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GroupsBindingSource, "Group_Name", True))
        Me.ReassignContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Reassign})
        Me.ReassignContextMenu.Name = "ReassignContextMenu"
        Me.ReassignContextMenu.Size = New System.Drawing.Size(149, 26)
        Me.ReassignContextMenu.Text = "Reassign Call"
        '
        'GroupsBindingSource
        '
        Me.GroupsBindingSource.DataMember = "Groups"
        Me.GroupsBindingSource.DataSource = Me.DsCalls
        '
        'Reassign
        '
        Me.Reassign.Name = "Reassign"
        Me.Reassign.Size = New System.Drawing.Size(148, 22)
        Me.Reassign.Text = "Reassign Call"
        '
        'GetcallsTableAdapter
        '
        Me.GetcallsTableAdapter.ClearBeforeFill = True
        '
        'AnalystsBindingSource
        '
        Me.AnalystsBindingSource.DataMember = "Users"
        Me.AnalystsBindingSource.DataSource = Me.DsCalls
        '
        'GroupsTableAdapter
        '
        Me.GroupsTableAdapter.ClearBeforeFill = True
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'GetCallNotesTableAdapter
        '
        Me.GetCallNotesTableAdapter.ClearBeforeFill = True
        '
        'ContCalls
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ContCalls"
        Me.Size = New System.Drawing.Size(880, 573)
        Me.TabImage = CType(resources.GetObject("$this.TabImage"), System.Drawing.Image)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGrid_calls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CallsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCalls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Selected_results.ResumeLayout(False)
        Me.Selected_results.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ReassignContextMenu.ResumeLayout(False)
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnalystsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CallsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGrid_calls As System.Windows.Forms.DataGridView
    Friend WithEvents Selected_results As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents cboAnalyst As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboGroups As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Filter_txt As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents All_cmd As System.Windows.Forms.ToolStripButton
    Friend WithEvents Count_lbl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DsCalls As LorriLix.DSCalls
    Friend WithEvents GetcallsTableAdapter As LorriLix.DSCallsTableAdapters.getcallsTableAdapter
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ReassignContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Reassign As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalystsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupsTableAdapter As LorriLix.DSCallsTableAdapters.GroupsTableAdapter
    Friend WithEvents UsersTableAdapter As LorriLix.DSCallsTableAdapters.UsersTableAdapter
    Friend WithEvents mnuReassign As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents GetCallNotesTableAdapter As LorriLix.DSCallTableAdapters.GetCallNotesTableAdapter
    Friend WithEvents CallLoggedDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaddedCallID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Traffic As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Elapsed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents slahours As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeverityID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeverityName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallHeading As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallAnalystName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallGroupName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnRunFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
End Class
