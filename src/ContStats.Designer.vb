<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContStats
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContStats))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.AdvSearch_pnl = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.Toolbar_back = New System.Windows.Forms.ToolStripButton
        Me.Toolbar_opencall = New System.Windows.Forms.ToolStripButton
        Me.mnuReassign = New System.Windows.Forms.ToolStripDropDownButton
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton
        Me.btnLastMonth = New System.Windows.Forms.ToolStripButton
        Me.btnThisMonth = New System.Windows.Forms.ToolStripButton
        Me.btnLastWeek = New System.Windows.Forms.ToolStripButton
        Me.btnThisWeek = New System.Windows.Forms.ToolStripButton
        Me.btnYesterday = New System.Windows.Forms.ToolStripButton
        Me.btnToday = New System.Windows.Forms.ToolStripButton
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.lblTo = New System.Windows.Forms.Label
        Me.lblfrom = New System.Windows.Forms.Label
        Me.DateTo = New System.Windows.Forms.DateTimePicker
        Me.dateFrom = New System.Windows.Forms.DateTimePicker
        Me.optIssueDetails = New System.Windows.Forms.RadioButton
        Me.optIssueGroups = New System.Windows.Forms.RadioButton
        Me.optAnalysts = New System.Windows.Forms.RadioButton
        Me.optGroups = New System.Windows.Forms.RadioButton
        Me.pnlGroups = New System.Windows.Forms.Panel
        Me.StatsGrid = New LorriLix.MegaDataGridView
        Me.lblCallsbf = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Callsbf = New System.Windows.Forms.DataGridViewButtonColumn
        Me.lblCallsClosed = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallsClosed = New System.Windows.Forms.DataGridViewButtonColumn
        Me.lblCallsLogged = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallsLogged = New System.Windows.Forms.DataGridViewButtonColumn
        Me.lblOpenCalls = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OpenCalls = New System.Windows.Forms.DataGridViewButtonColumn
        Me.pnlDisplay = New System.Windows.Forms.Panel
        Me.lblFilter = New System.Windows.Forms.Label
        Me.AllCallsGrid = New LorriLix.MegaDataGridView
        Me.CallIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallLoggedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SeverityNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallHeadingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallAnalystNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallGroupNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IssueDetailNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IssueGroupsNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GetcallsallBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSAllCalls = New LorriLix.DSAllCalls
        Me.DSUsers = New LorriLix.DSUsers
        Me.GroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupsTableAdapter = New LorriLix.DSUsersTableAdapters.GroupsTableAdapter
        Me.Get_calls_allTableAdapter = New LorriLix.DSAllCallsTableAdapters.get_calls_allTableAdapter
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New LorriLix.DSUsersTableAdapters.UsersTableAdapter
        Me.DSIssues = New LorriLix.DSIssues
        Me.GetIssueGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Get_IssueGroupsTableAdapter = New LorriLix.DSIssuesTableAdapters.Get_IssueGroupsTableAdapter
        Me.GetIssuesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Get_IssuesTableAdapter = New LorriLix.DSIssuesTableAdapters.Get_IssuesTableAdapter
        Me.AdvSearch_pnl.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlGroups.SuspendLayout()
        CType(Me.StatsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDisplay.SuspendLayout()
        CType(Me.AllCallsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetcallsallBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSAllCalls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSIssues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetIssueGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetIssuesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AdvSearch_pnl
        '
        Me.AdvSearch_pnl.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.AdvSearch_pnl.Controls.Add(Me.ToolStrip1)
        Me.AdvSearch_pnl.Controls.Add(Me.pnlMain)
        Me.AdvSearch_pnl.Controls.Add(Me.pnlDisplay)
        Me.AdvSearch_pnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvSearch_pnl.Location = New System.Drawing.Point(0, 0)
        Me.AdvSearch_pnl.Name = "AdvSearch_pnl"
        Me.AdvSearch_pnl.Size = New System.Drawing.Size(868, 554)
        Me.AdvSearch_pnl.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolbar_back, Me.Toolbar_opencall, Me.mnuReassign, Me.btnRefresh, Me.btnLastMonth, Me.btnThisMonth, Me.btnLastWeek, Me.btnThisWeek, Me.btnYesterday, Me.btnToday})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(868, 25)
        Me.ToolStrip1.TabIndex = 23
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Toolbar_back
        '
        Me.Toolbar_back.Enabled = False
        Me.Toolbar_back.Image = CType(resources.GetObject("Toolbar_back.Image"), System.Drawing.Image)
        Me.Toolbar_back.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_back.Name = "Toolbar_back"
        Me.Toolbar_back.Size = New System.Drawing.Size(49, 22)
        Me.Toolbar_back.Text = "Back"
        '
        'Toolbar_opencall
        '
        Me.Toolbar_opencall.Enabled = False
        Me.Toolbar_opencall.Image = CType(resources.GetObject("Toolbar_opencall.Image"), System.Drawing.Image)
        Me.Toolbar_opencall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_opencall.Name = "Toolbar_opencall"
        Me.Toolbar_opencall.Size = New System.Drawing.Size(73, 22)
        Me.Toolbar_opencall.Text = "Open Call"
        '
        'mnuReassign
        '
        Me.mnuReassign.Enabled = False
        Me.mnuReassign.Image = CType(resources.GetObject("mnuReassign.Image"), System.Drawing.Image)
        Me.mnuReassign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuReassign.Name = "mnuReassign"
        Me.mnuReassign.Size = New System.Drawing.Size(79, 22)
        Me.mnuReassign.Text = "Reassign"
        Me.mnuReassign.Visible = False
        '
        'btnRefresh
        '
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(65, 22)
        Me.btnRefresh.Text = "Refresh"
        '
        'btnLastMonth
        '
        Me.btnLastMonth.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnLastMonth.Image = CType(resources.GetObject("btnLastMonth.Image"), System.Drawing.Image)
        Me.btnLastMonth.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLastMonth.Name = "btnLastMonth"
        Me.btnLastMonth.Size = New System.Drawing.Size(110, 22)
        Me.btnLastMonth.Text = "Previous 30 Days"
        '
        'btnThisMonth
        '
        Me.btnThisMonth.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnThisMonth.Image = CType(resources.GetObject("btnThisMonth.Image"), System.Drawing.Image)
        Me.btnThisMonth.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnThisMonth.Name = "btnThisMonth"
        Me.btnThisMonth.Size = New System.Drawing.Size(89, 22)
        Me.btnThisMonth.Text = "Last 30 Days"
        '
        'btnLastWeek
        '
        Me.btnLastWeek.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnLastWeek.Image = CType(resources.GetObject("btnLastWeek.Image"), System.Drawing.Image)
        Me.btnLastWeek.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLastWeek.Name = "btnLastWeek"
        Me.btnLastWeek.Size = New System.Drawing.Size(104, 22)
        Me.btnLastWeek.Text = "Previous 7 Days"
        '
        'btnThisWeek
        '
        Me.btnThisWeek.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnThisWeek.Image = CType(resources.GetObject("btnThisWeek.Image"), System.Drawing.Image)
        Me.btnThisWeek.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnThisWeek.Name = "btnThisWeek"
        Me.btnThisWeek.Size = New System.Drawing.Size(83, 22)
        Me.btnThisWeek.Text = "Last 7 Days"
        '
        'btnYesterday
        '
        Me.btnYesterday.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnYesterday.Image = CType(resources.GetObject("btnYesterday.Image"), System.Drawing.Image)
        Me.btnYesterday.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnYesterday.Name = "btnYesterday"
        Me.btnYesterday.Size = New System.Drawing.Size(76, 22)
        Me.btnYesterday.Text = "Yesterday"
        '
        'btnToday
        '
        Me.btnToday.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnToday.Image = CType(resources.GetObject("btnToday.Image"), System.Drawing.Image)
        Me.btnToday.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnToday.Name = "btnToday"
        Me.btnToday.Size = New System.Drawing.Size(57, 22)
        Me.btnToday.Text = "Today"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.lblTo)
        Me.pnlMain.Controls.Add(Me.lblfrom)
        Me.pnlMain.Controls.Add(Me.DateTo)
        Me.pnlMain.Controls.Add(Me.dateFrom)
        Me.pnlMain.Controls.Add(Me.optIssueDetails)
        Me.pnlMain.Controls.Add(Me.optIssueGroups)
        Me.pnlMain.Controls.Add(Me.optAnalysts)
        Me.pnlMain.Controls.Add(Me.optGroups)
        Me.pnlMain.Controls.Add(Me.pnlGroups)
        Me.pnlMain.Location = New System.Drawing.Point(3, 28)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(862, 526)
        Me.pnlMain.TabIndex = 24
        '
        'lblTo
        '
        Me.lblTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTo.AutoSize = True
        Me.lblTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTo.ForeColor = System.Drawing.Color.Black
        Me.lblTo.Location = New System.Drawing.Point(625, 14)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(22, 14)
        Me.lblTo.TabIndex = 38
        Me.lblTo.Text = "To:"
        '
        'lblfrom
        '
        Me.lblfrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblfrom.AutoSize = True
        Me.lblfrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfrom.ForeColor = System.Drawing.Color.Black
        Me.lblfrom.Location = New System.Drawing.Point(391, 14)
        Me.lblfrom.Name = "lblfrom"
        Me.lblfrom.Size = New System.Drawing.Size(34, 14)
        Me.lblfrom.TabIndex = 37
        Me.lblfrom.Text = "From:"
        '
        'DateTo
        '
        Me.DateTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTo.CalendarFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTo.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DateTo.Location = New System.Drawing.Point(653, 10)
        Me.DateTo.Name = "DateTo"
        Me.DateTo.Size = New System.Drawing.Size(189, 20)
        Me.DateTo.TabIndex = 36
        '
        'dateFrom
        '
        Me.dateFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateFrom.CalendarFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateFrom.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dateFrom.CalendarTrailingForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dateFrom.Location = New System.Drawing.Point(431, 10)
        Me.dateFrom.Name = "dateFrom"
        Me.dateFrom.Size = New System.Drawing.Size(187, 20)
        Me.dateFrom.TabIndex = 35
        '
        'optIssueDetails
        '
        Me.optIssueDetails.AutoSize = True
        Me.optIssueDetails.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIssueDetails.ForeColor = System.Drawing.Color.Black
        Me.optIssueDetails.Location = New System.Drawing.Point(256, 14)
        Me.optIssueDetails.Name = "optIssueDetails"
        Me.optIssueDetails.Size = New System.Drawing.Size(86, 18)
        Me.optIssueDetails.TabIndex = 32
        Me.optIssueDetails.Text = "Issue Details"
        Me.optIssueDetails.UseVisualStyleBackColor = True
        '
        'optIssueGroups
        '
        Me.optIssueGroups.AutoSize = True
        Me.optIssueGroups.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optIssueGroups.ForeColor = System.Drawing.Color.Black
        Me.optIssueGroups.Location = New System.Drawing.Point(167, 14)
        Me.optIssueGroups.Name = "optIssueGroups"
        Me.optIssueGroups.Size = New System.Drawing.Size(90, 18)
        Me.optIssueGroups.TabIndex = 31
        Me.optIssueGroups.Text = "Issue Groups"
        Me.optIssueGroups.UseVisualStyleBackColor = True
        '
        'optAnalysts
        '
        Me.optAnalysts.AutoSize = True
        Me.optAnalysts.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAnalysts.ForeColor = System.Drawing.Color.Black
        Me.optAnalysts.Location = New System.Drawing.Point(93, 14)
        Me.optAnalysts.Name = "optAnalysts"
        Me.optAnalysts.Size = New System.Drawing.Size(68, 18)
        Me.optAnalysts.TabIndex = 30
        Me.optAnalysts.Text = "Analysts"
        Me.optAnalysts.UseVisualStyleBackColor = True
        '
        'optGroups
        '
        Me.optGroups.AutoSize = True
        Me.optGroups.Checked = True
        Me.optGroups.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optGroups.ForeColor = System.Drawing.Color.Black
        Me.optGroups.Location = New System.Drawing.Point(17, 14)
        Me.optGroups.Name = "optGroups"
        Me.optGroups.Size = New System.Drawing.Size(61, 18)
        Me.optGroups.TabIndex = 29
        Me.optGroups.TabStop = True
        Me.optGroups.Text = "Groups"
        Me.optGroups.UseVisualStyleBackColor = True
        '
        'pnlGroups
        '
        Me.pnlGroups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroups.Controls.Add(Me.StatsGrid)
        Me.pnlGroups.Location = New System.Drawing.Point(0, 33)
        Me.pnlGroups.Name = "pnlGroups"
        Me.pnlGroups.Size = New System.Drawing.Size(845, 478)
        Me.pnlGroups.TabIndex = 27
        '
        'StatsGrid
        '
        Me.StatsGrid.AllowUserToAddRows = False
        Me.StatsGrid.AllowUserToDeleteRows = False
        Me.StatsGrid.AllowUserToOrderColumns = True
        Me.StatsGrid.AllowUserToResizeColumns = False
        Me.StatsGrid.AllowUserToResizeRows = False
        Me.StatsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.StatsGrid.BackgroundColor = System.Drawing.Color.White
        Me.StatsGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatsGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StatsGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.StatsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StatsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.lblCallsbf, Me.Callsbf, Me.lblCallsClosed, Me.CallsClosed, Me.lblCallsLogged, Me.CallsLogged, Me.lblOpenCalls, Me.OpenCalls})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StatsGrid.DefaultCellStyle = DataGridViewCellStyle9
        Me.StatsGrid.GridColor = System.Drawing.Color.Black
        Me.StatsGrid.Location = New System.Drawing.Point(6, 18)
        Me.StatsGrid.MultiSelect = False
        Me.StatsGrid.Name = "StatsGrid"
        Me.StatsGrid.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StatsGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.StatsGrid.RowHeadersVisible = False
        Me.StatsGrid.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.StatsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.StatsGrid.ShowCellToolTips = False
        Me.StatsGrid.ShowEditingIcon = False
        Me.StatsGrid.Size = New System.Drawing.Size(836, 453)
        Me.StatsGrid.TabIndex = 29
        '
        'lblCallsbf
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.lblCallsbf.DefaultCellStyle = DataGridViewCellStyle2
        Me.lblCallsbf.HeaderText = "Calls B/F"
        Me.lblCallsbf.Name = "lblCallsbf"
        Me.lblCallsbf.ReadOnly = True
        '
        'Callsbf
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Callsbf.DefaultCellStyle = DataGridViewCellStyle3
        Me.Callsbf.FillWeight = 30.0!
        Me.Callsbf.HeaderText = ""
        Me.Callsbf.Name = "Callsbf"
        Me.Callsbf.ReadOnly = True
        '
        'lblCallsClosed
        '
        Me.lblCallsClosed.HeaderText = "Calls Closed Today"
        Me.lblCallsClosed.Name = "lblCallsClosed"
        Me.lblCallsClosed.ReadOnly = True
        '
        'CallsClosed
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CallsClosed.DefaultCellStyle = DataGridViewCellStyle4
        Me.CallsClosed.FillWeight = 30.0!
        Me.CallsClosed.HeaderText = ""
        Me.CallsClosed.Name = "CallsClosed"
        Me.CallsClosed.ReadOnly = True
        '
        'lblCallsLogged
        '
        Me.lblCallsLogged.HeaderText = "Calls Logged Today"
        Me.lblCallsLogged.Name = "lblCallsLogged"
        Me.lblCallsLogged.ReadOnly = True
        '
        'CallsLogged
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CallsLogged.DefaultCellStyle = DataGridViewCellStyle5
        Me.CallsLogged.FillWeight = 30.0!
        Me.CallsLogged.HeaderText = ""
        Me.CallsLogged.Name = "CallsLogged"
        Me.CallsLogged.ReadOnly = True
        '
        'lblOpenCalls
        '
        Me.lblOpenCalls.HeaderText = "Calls Open"
        Me.lblOpenCalls.Name = "lblOpenCalls"
        Me.lblOpenCalls.ReadOnly = True
        '
        'OpenCalls
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.OpenCalls.DefaultCellStyle = DataGridViewCellStyle14
        Me.OpenCalls.FillWeight = 30.0!
        Me.OpenCalls.HeaderText = ""
        Me.OpenCalls.Name = "OpenCalls"
        Me.OpenCalls.ReadOnly = True
        '
        'pnlDisplay
        '
        Me.pnlDisplay.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDisplay.Controls.Add(Me.lblFilter)
        Me.pnlDisplay.Controls.Add(Me.AllCallsGrid)
        Me.pnlDisplay.Location = New System.Drawing.Point(0, 28)
        Me.pnlDisplay.Name = "pnlDisplay"
        Me.pnlDisplay.Size = New System.Drawing.Size(1048, 523)
        Me.pnlDisplay.TabIndex = 25
        Me.pnlDisplay.Visible = False
        '
        'lblFilter
        '
        Me.lblFilter.AutoSize = True
        Me.lblFilter.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblFilter.Location = New System.Drawing.Point(17, 14)
        Me.lblFilter.Name = "lblFilter"
        Me.lblFilter.Size = New System.Drawing.Size(45, 18)
        Me.lblFilter.TabIndex = 2
        Me.lblFilter.Text = "Filter"
        '
        'AllCallsGrid
        '
        Me.AllCallsGrid.AllowUserToAddRows = False
        Me.AllCallsGrid.AllowUserToDeleteRows = False
        Me.AllCallsGrid.AllowUserToOrderColumns = True
        Me.AllCallsGrid.AllowUserToResizeRows = False
        Me.AllCallsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AllCallsGrid.AutoGenerateColumns = False
        Me.AllCallsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.AllCallsGrid.BackgroundColor = System.Drawing.Color.White
        Me.AllCallsGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AllCallsGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AllCallsGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.AllCallsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AllCallsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CallIDDataGridViewTextBoxColumn, Me.CallLoggedDateDataGridViewTextBoxColumn, Me.CustomerIDDataGridViewTextBoxColumn, Me.CustomerNameDataGridViewTextBoxColumn, Me.SeverityNameDataGridViewTextBoxColumn, Me.StatusNameDataGridViewTextBoxColumn, Me.CallHeadingDataGridViewTextBoxColumn, Me.CallAnalystNameDataGridViewTextBoxColumn, Me.CallGroupNameDataGridViewTextBoxColumn, Me.IssueDetailNameDataGridViewTextBoxColumn, Me.IssueGroupsNameDataGridViewTextBoxColumn})
        Me.AllCallsGrid.DataSource = Me.GetcallsallBindingSource
        Me.AllCallsGrid.Location = New System.Drawing.Point(12, 33)
        Me.AllCallsGrid.MultiSelect = False
        Me.AllCallsGrid.Name = "AllCallsGrid"
        Me.AllCallsGrid.ReadOnly = True
        Me.AllCallsGrid.RowHeadersVisible = False
        Me.AllCallsGrid.RowTemplate.Height = 18
        Me.AllCallsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AllCallsGrid.Size = New System.Drawing.Size(839, 475)
        Me.AllCallsGrid.TabIndex = 1
        '
        'CallIDDataGridViewTextBoxColumn
        '
        Me.CallIDDataGridViewTextBoxColumn.DataPropertyName = "CallID"
        DataGridViewCellStyle15.Format = "000000"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.CallIDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.CallIDDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.CallIDDataGridViewTextBoxColumn.HeaderText = "Call ID"
        Me.CallIDDataGridViewTextBoxColumn.Name = "CallIDDataGridViewTextBoxColumn"
        Me.CallIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallLoggedDateDataGridViewTextBoxColumn
        '
        Me.CallLoggedDateDataGridViewTextBoxColumn.DataPropertyName = "CallLoggedDate"
        Me.CallLoggedDateDataGridViewTextBoxColumn.FillWeight = 130.0!
        Me.CallLoggedDateDataGridViewTextBoxColumn.HeaderText = "Date Logged"
        Me.CallLoggedDateDataGridViewTextBoxColumn.Name = "CallLoggedDateDataGridViewTextBoxColumn"
        Me.CallLoggedDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomerIDDataGridViewTextBoxColumn.DataPropertyName = "CustomerID"
        DataGridViewCellStyle16.Format = "000000"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.CustomerIDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.CustomerIDDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.CustomerIDDataGridViewTextBoxColumn.HeaderText = "Cust ID"
        Me.CustomerIDDataGridViewTextBoxColumn.Name = "CustomerIDDataGridViewTextBoxColumn"
        Me.CustomerIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerNameDataGridViewTextBoxColumn
        '
        Me.CustomerNameDataGridViewTextBoxColumn.DataPropertyName = "CustomerName"
        Me.CustomerNameDataGridViewTextBoxColumn.FillWeight = 150.0!
        Me.CustomerNameDataGridViewTextBoxColumn.HeaderText = "Customer Name"
        Me.CustomerNameDataGridViewTextBoxColumn.Name = "CustomerNameDataGridViewTextBoxColumn"
        Me.CustomerNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SeverityNameDataGridViewTextBoxColumn
        '
        Me.SeverityNameDataGridViewTextBoxColumn.DataPropertyName = "SeverityName"
        Me.SeverityNameDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.SeverityNameDataGridViewTextBoxColumn.HeaderText = "Severity"
        Me.SeverityNameDataGridViewTextBoxColumn.Name = "SeverityNameDataGridViewTextBoxColumn"
        Me.SeverityNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusNameDataGridViewTextBoxColumn
        '
        Me.StatusNameDataGridViewTextBoxColumn.DataPropertyName = "StatusName"
        Me.StatusNameDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.StatusNameDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusNameDataGridViewTextBoxColumn.Name = "StatusNameDataGridViewTextBoxColumn"
        Me.StatusNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallHeadingDataGridViewTextBoxColumn
        '
        Me.CallHeadingDataGridViewTextBoxColumn.DataPropertyName = "CallHeading"
        Me.CallHeadingDataGridViewTextBoxColumn.FillWeight = 150.0!
        Me.CallHeadingDataGridViewTextBoxColumn.HeaderText = "Call Heading"
        Me.CallHeadingDataGridViewTextBoxColumn.Name = "CallHeadingDataGridViewTextBoxColumn"
        Me.CallHeadingDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallAnalystNameDataGridViewTextBoxColumn
        '
        Me.CallAnalystNameDataGridViewTextBoxColumn.DataPropertyName = "CallAnalystName"
        Me.CallAnalystNameDataGridViewTextBoxColumn.HeaderText = "Analyst"
        Me.CallAnalystNameDataGridViewTextBoxColumn.Name = "CallAnalystNameDataGridViewTextBoxColumn"
        Me.CallAnalystNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallGroupNameDataGridViewTextBoxColumn
        '
        Me.CallGroupNameDataGridViewTextBoxColumn.DataPropertyName = "CallGroupName"
        Me.CallGroupNameDataGridViewTextBoxColumn.HeaderText = "Group"
        Me.CallGroupNameDataGridViewTextBoxColumn.Name = "CallGroupNameDataGridViewTextBoxColumn"
        Me.CallGroupNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IssueDetailNameDataGridViewTextBoxColumn
        '
        Me.IssueDetailNameDataGridViewTextBoxColumn.DataPropertyName = "IssueDetailName"
        Me.IssueDetailNameDataGridViewTextBoxColumn.HeaderText = "Issue Detail"
        Me.IssueDetailNameDataGridViewTextBoxColumn.Name = "IssueDetailNameDataGridViewTextBoxColumn"
        Me.IssueDetailNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IssueGroupsNameDataGridViewTextBoxColumn
        '
        Me.IssueGroupsNameDataGridViewTextBoxColumn.DataPropertyName = "IssueGroupsName"
        Me.IssueGroupsNameDataGridViewTextBoxColumn.HeaderText = "Issue Group"
        Me.IssueGroupsNameDataGridViewTextBoxColumn.Name = "IssueGroupsNameDataGridViewTextBoxColumn"
        Me.IssueGroupsNameDataGridViewTextBoxColumn.ReadOnly = True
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
        'Get_calls_allTableAdapter
        '
        Me.Get_calls_allTableAdapter.ClearBeforeFill = True
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.DSUsers
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'DSIssues
        '
        Me.DSIssues.DataSetName = "DSIssues"
        Me.DSIssues.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetIssueGroupsBindingSource
        '
        Me.GetIssueGroupsBindingSource.DataMember = "Get_IssueGroups"
        Me.GetIssueGroupsBindingSource.DataSource = Me.DSIssues
        '
        'Get_IssueGroupsTableAdapter
        '
        Me.Get_IssueGroupsTableAdapter.ClearBeforeFill = True
        '
        'GetIssuesBindingSource
        '
        Me.GetIssuesBindingSource.DataMember = "Get_Issues"
        Me.GetIssuesBindingSource.DataSource = Me.DSIssues
        '
        'Get_IssuesTableAdapter
        '
        Me.Get_IssuesTableAdapter.ClearBeforeFill = True
        '
        'ContStats
        '
        Me.Controls.Add(Me.AdvSearch_pnl)
        Me.Name = "ContStats"
        Me.Size = New System.Drawing.Size(868, 554)
        Me.TabImage = CType(resources.GetObject("$this.TabImage"), System.Drawing.Image)
        Me.AdvSearch_pnl.ResumeLayout(False)
        Me.AdvSearch_pnl.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlGroups.ResumeLayout(False)
        CType(Me.StatsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDisplay.ResumeLayout(False)
        Me.pnlDisplay.PerformLayout()
        CType(Me.AllCallsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetcallsallBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSAllCalls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSIssues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetIssueGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetIssuesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AdvSearch_pnl As System.Windows.Forms.Panel
    Friend WithEvents DSReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetcallsallBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSAllCalls As LorriLix.DSAllCalls
    Friend WithEvents DSUsers As LorriLix.DSUsers
    Friend WithEvents GroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GroupsTableAdapter As LorriLix.DSUsersTableAdapters.GroupsTableAdapter
    Friend WithEvents Get_calls_allTableAdapter As LorriLix.DSAllCallsTableAdapters.get_calls_allTableAdapter
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents pnlDisplay As System.Windows.Forms.Panel
    Friend WithEvents Toolbar_back As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolbar_opencall As System.Windows.Forms.ToolStripButton
    Friend WithEvents AllCallsGrid As LorriLix.MegaDataGridView
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As LorriLix.DSUsersTableAdapters.UsersTableAdapter
    Friend WithEvents pnlGroups As System.Windows.Forms.Panel
    Friend WithEvents StatsGrid As LorriLix.MegaDataGridView
    Friend WithEvents optIssueDetails As System.Windows.Forms.RadioButton
    Friend WithEvents optIssueGroups As System.Windows.Forms.RadioButton
    Friend WithEvents optAnalysts As System.Windows.Forms.RadioButton
    Friend WithEvents optGroups As System.Windows.Forms.RadioButton
    Friend WithEvents mnuReassign As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DSIssues As LorriLix.DSIssues
    Friend WithEvents GetIssueGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Get_IssueGroupsTableAdapter As LorriLix.DSIssuesTableAdapters.Get_IssueGroupsTableAdapter
    Friend WithEvents GetIssuesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Get_IssuesTableAdapter As LorriLix.DSIssuesTableAdapters.Get_IssuesTableAdapter
    Friend WithEvents btnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblFilter As System.Windows.Forms.Label
    Friend WithEvents CallIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallLoggedDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeverityNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallHeadingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallAnalystNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallGroupNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssueDetailNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssueGroupsNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblfrom As System.Windows.Forms.Label
    Friend WithEvents btnToday As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnYesterday As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnThisWeek As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLastWeek As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnThisMonth As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLastMonth As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblCallsbf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Callsbf As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents lblCallsClosed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallsClosed As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents lblCallsLogged As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallsLogged As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents lblOpenCalls As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpenCalls As System.Windows.Forms.DataGridViewButtonColumn

End Class
