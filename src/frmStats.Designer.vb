<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStats
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DSUsers = New LorriLix.DSUsers()
        Me.GroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupsTableAdapter = New LorriLix.DSUsersTableAdapters.GroupsTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GetcallsallBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSAllCalls = New LorriLix.DSAllCalls()
        Me.Get_calls_allTableAdapter = New LorriLix.DSAllCallsTableAdapters.get_calls_allTableAdapter()
        Me.cmdBack = New System.Windows.Forms.Button()
        Me.MegaDataGridView1 = New LorriLix.MegaDataGridView()
        Me.CallIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeverityNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallHeadingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallLoggedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallAnalystNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallGroupNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IssueDetailNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IssueGroupsNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupsGrid = New LorriLix.MegaDataGridView()
        Me.Callsbf = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.CallsClosed = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.CallsLogged = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.OpenCalls = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DSUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.GetcallsallBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSAllCalls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Location = New System.Drawing.Point(546, 36)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(143, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Open Calls (120)"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.Location = New System.Drawing.Point(248, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(143, 29)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Calls Logged Today (50)"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Location = New System.Drawing.Point(397, 36)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(143, 28)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Calls Closed Today (30)"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button5.Location = New System.Drawing.Point(99, 36)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(143, 29)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Calls B/F (100)"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Groups"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 214)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Analysts"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 324)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Issue Groups"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 448)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Issues Details"
        '
        'DSUsers
        '
        Me.DSUsers.DataSetName = "DSUsers"
        Me.DSUsers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupsBindingSource
        '
        Me.GroupsBindingSource.DataMember = "Groups"
        Me.GroupsBindingSource.DataSource = Me.DSUsers
        '
        'GroupsTableAdapter
        '
        Me.GroupsTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.MegaDataGridView1)
        Me.Panel1.Location = New System.Drawing.Point(12, 200)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(814, 325)
        Me.Panel1.TabIndex = 13
        Me.Panel1.Visible = False
        '
        'GetcallsallBindingSource
        '
        Me.GetcallsallBindingSource.DataMember = "get_calls_all"
        Me.GetcallsallBindingSource.DataSource = Me.DSAllCalls
        '
        'DSAllCalls
        '
        Me.DSAllCalls.DataSetName = "DSAllCalls"
        Me.DSAllCalls.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Get_calls_allTableAdapter
        '
        Me.Get_calls_allTableAdapter.ClearBeforeFill = True
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(36, 540)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(139, 21)
        Me.cmdBack.TabIndex = 14
        Me.cmdBack.Text = "Back"
        Me.cmdBack.UseVisualStyleBackColor = True
        '
        'MegaDataGridView1
        '
        Me.MegaDataGridView1.AllowUserToAddRows = False
        Me.MegaDataGridView1.AllowUserToDeleteRows = False
        Me.MegaDataGridView1.AllowUserToOrderColumns = True
        Me.MegaDataGridView1.AllowUserToResizeRows = False
        Me.MegaDataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MegaDataGridView1.AutoGenerateColumns = False
        Me.MegaDataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.MegaDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CallIDDataGridViewTextBoxColumn, Me.CustomerIDDataGridViewTextBoxColumn, Me.CustomerNameDataGridViewTextBoxColumn, Me.SeverityNameDataGridViewTextBoxColumn, Me.StatusNameDataGridViewTextBoxColumn, Me.CallHeadingDataGridViewTextBoxColumn, Me.CallLoggedDateDataGridViewTextBoxColumn, Me.CallAnalystNameDataGridViewTextBoxColumn, Me.CallGroupNameDataGridViewTextBoxColumn, Me.IssueDetailNameDataGridViewTextBoxColumn, Me.IssueGroupsNameDataGridViewTextBoxColumn})
        Me.MegaDataGridView1.DataSource = Me.GetcallsallBindingSource
        Me.MegaDataGridView1.Location = New System.Drawing.Point(15, 13)
        Me.MegaDataGridView1.MultiSelect = False
        Me.MegaDataGridView1.Name = "MegaDataGridView1"
        Me.MegaDataGridView1.ReadOnly = True
        Me.MegaDataGridView1.RowHeadersVisible = False
        Me.MegaDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView1.Size = New System.Drawing.Size(783, 332)
        Me.MegaDataGridView1.TabIndex = 0
        '
        'CallIDDataGridViewTextBoxColumn
        '
        Me.CallIDDataGridViewTextBoxColumn.DataPropertyName = "CallID"
        Me.CallIDDataGridViewTextBoxColumn.HeaderText = "CallID"
        Me.CallIDDataGridViewTextBoxColumn.Name = "CallIDDataGridViewTextBoxColumn"
        Me.CallIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomerIDDataGridViewTextBoxColumn.DataPropertyName = "CustomerID"
        Me.CustomerIDDataGridViewTextBoxColumn.HeaderText = "CustomerID"
        Me.CustomerIDDataGridViewTextBoxColumn.Name = "CustomerIDDataGridViewTextBoxColumn"
        Me.CustomerIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerNameDataGridViewTextBoxColumn
        '
        Me.CustomerNameDataGridViewTextBoxColumn.DataPropertyName = "CustomerName"
        Me.CustomerNameDataGridViewTextBoxColumn.HeaderText = "CustomerName"
        Me.CustomerNameDataGridViewTextBoxColumn.Name = "CustomerNameDataGridViewTextBoxColumn"
        Me.CustomerNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SeverityNameDataGridViewTextBoxColumn
        '
        Me.SeverityNameDataGridViewTextBoxColumn.DataPropertyName = "SeverityName"
        Me.SeverityNameDataGridViewTextBoxColumn.HeaderText = "SeverityName"
        Me.SeverityNameDataGridViewTextBoxColumn.Name = "SeverityNameDataGridViewTextBoxColumn"
        Me.SeverityNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusNameDataGridViewTextBoxColumn
        '
        Me.StatusNameDataGridViewTextBoxColumn.DataPropertyName = "StatusName"
        Me.StatusNameDataGridViewTextBoxColumn.HeaderText = "StatusName"
        Me.StatusNameDataGridViewTextBoxColumn.Name = "StatusNameDataGridViewTextBoxColumn"
        Me.StatusNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallHeadingDataGridViewTextBoxColumn
        '
        Me.CallHeadingDataGridViewTextBoxColumn.DataPropertyName = "CallHeading"
        Me.CallHeadingDataGridViewTextBoxColumn.HeaderText = "CallHeading"
        Me.CallHeadingDataGridViewTextBoxColumn.Name = "CallHeadingDataGridViewTextBoxColumn"
        Me.CallHeadingDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallLoggedDateDataGridViewTextBoxColumn
        '
        Me.CallLoggedDateDataGridViewTextBoxColumn.DataPropertyName = "CallLoggedDate"
        Me.CallLoggedDateDataGridViewTextBoxColumn.HeaderText = "CallLoggedDate"
        Me.CallLoggedDateDataGridViewTextBoxColumn.Name = "CallLoggedDateDataGridViewTextBoxColumn"
        Me.CallLoggedDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallAnalystNameDataGridViewTextBoxColumn
        '
        Me.CallAnalystNameDataGridViewTextBoxColumn.DataPropertyName = "CallAnalystName"
        Me.CallAnalystNameDataGridViewTextBoxColumn.HeaderText = "CallAnalystName"
        Me.CallAnalystNameDataGridViewTextBoxColumn.Name = "CallAnalystNameDataGridViewTextBoxColumn"
        Me.CallAnalystNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallGroupNameDataGridViewTextBoxColumn
        '
        Me.CallGroupNameDataGridViewTextBoxColumn.DataPropertyName = "CallGroupName"
        Me.CallGroupNameDataGridViewTextBoxColumn.HeaderText = "CallGroupName"
        Me.CallGroupNameDataGridViewTextBoxColumn.Name = "CallGroupNameDataGridViewTextBoxColumn"
        Me.CallGroupNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IssueDetailNameDataGridViewTextBoxColumn
        '
        Me.IssueDetailNameDataGridViewTextBoxColumn.DataPropertyName = "IssueDetailName"
        Me.IssueDetailNameDataGridViewTextBoxColumn.HeaderText = "IssueDetailName"
        Me.IssueDetailNameDataGridViewTextBoxColumn.Name = "IssueDetailNameDataGridViewTextBoxColumn"
        Me.IssueDetailNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IssueGroupsNameDataGridViewTextBoxColumn
        '
        Me.IssueGroupsNameDataGridViewTextBoxColumn.DataPropertyName = "IssueGroupsName"
        Me.IssueGroupsNameDataGridViewTextBoxColumn.HeaderText = "IssueGroupsName"
        Me.IssueGroupsNameDataGridViewTextBoxColumn.Name = "IssueGroupsNameDataGridViewTextBoxColumn"
        Me.IssueGroupsNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GroupsGrid
        '
        Me.GroupsGrid.AllowUserToAddRows = False
        Me.GroupsGrid.AllowUserToDeleteRows = False
        Me.GroupsGrid.AllowUserToOrderColumns = True
        Me.GroupsGrid.AllowUserToResizeRows = False
        Me.GroupsGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.GroupsGrid.BackgroundColor = System.Drawing.Color.White
        Me.GroupsGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.GroupsGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GroupsGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.GroupsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GroupsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Callsbf, Me.CallsClosed, Me.CallsLogged, Me.OpenCalls})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GroupsGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.GroupsGrid.Location = New System.Drawing.Point(103, 84)
        Me.GroupsGrid.MultiSelect = False
        Me.GroupsGrid.Name = "GroupsGrid"
        Me.GroupsGrid.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GroupsGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GroupsGrid.RowHeadersVisible = False
        Me.GroupsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.GroupsGrid.Size = New System.Drawing.Size(730, 377)
        Me.GroupsGrid.TabIndex = 9
        '
        'Callsbf
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Callsbf.DefaultCellStyle = DataGridViewCellStyle4
        Me.Callsbf.HeaderText = "Calls B/F"
        Me.Callsbf.Name = "Callsbf"
        Me.Callsbf.ReadOnly = True
        '
        'CallsClosed
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CallsClosed.DefaultCellStyle = DataGridViewCellStyle5
        Me.CallsClosed.HeaderText = "Calls Closed Today"
        Me.CallsClosed.Name = "CallsClosed"
        Me.CallsClosed.ReadOnly = True
        '
        'CallsLogged
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CallsLogged.DefaultCellStyle = DataGridViewCellStyle6
        Me.CallsLogged.HeaderText = "Calls Logged Today"
        Me.CallsLogged.Name = "CallsLogged"
        Me.CallsLogged.ReadOnly = True
        '
        'OpenCalls
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenCalls.DefaultCellStyle = DataGridViewCellStyle7
        Me.OpenCalls.HeaderText = "Open Calls"
        Me.OpenCalls.Name = "OpenCalls"
        Me.OpenCalls.ReadOnly = True
        '
        'frmStats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(846, 566)
        Me.Controls.Add(Me.cmdBack)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupsGrid)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frmStats"
        Me.Text = "frmStats"
        CType(Me.DSUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.GetcallsallBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSAllCalls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupsGrid As LorriLix.MegaDataGridView
    Friend WithEvents DSUsers As LorriLix.DSUsers
    Friend WithEvents GroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupsTableAdapter As LorriLix.DSUsersTableAdapters.GroupsTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MegaDataGridView1 As LorriLix.MegaDataGridView
    Friend WithEvents DSAllCalls As LorriLix.DSAllCalls
    Friend WithEvents GetcallsallBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Get_calls_allTableAdapter As LorriLix.DSAllCallsTableAdapters.get_calls_allTableAdapter
    Friend WithEvents CallIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeverityNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallHeadingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallLoggedDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallAnalystNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallGroupNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssueDetailNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssueGroupsNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents Callsbf As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents CallsClosed As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents CallsLogged As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents OpenCalls As System.Windows.Forms.DataGridViewButtonColumn
End Class
