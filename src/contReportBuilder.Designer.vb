<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class contReportBuilder
    Inherits TD.SandDock.UserTabbedDocument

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(contReportBuilder))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnback = New System.Windows.Forms.ToolStripButton
        Me.btnLastMonth = New System.Windows.Forms.ToolStripButton
        Me.btnThisMonth = New System.Windows.Forms.ToolStripButton
        Me.btnLastWeek = New System.Windows.Forms.ToolStripButton
        Me.btnThisWeek = New System.Windows.Forms.ToolStripButton
        Me.btnYesterday = New System.Windows.Forms.ToolStripButton
        Me.btnToday = New System.Windows.Forms.ToolStripButton
        Me.btnNext = New System.Windows.Forms.ToolStripButton
        Me.btnPrint = New System.Windows.Forms.ToolStripButton
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.cmdsave = New System.Windows.Forms.Button
        Me.grpParameters = New System.Windows.Forms.GroupBox
        Me.GrpDates = New System.Windows.Forms.GroupBox
        Me.DateTo = New System.Windows.Forms.DateTimePicker
        Me.dateFrom = New System.Windows.Forms.DateTimePicker
        Me.lblTo = New System.Windows.Forms.Label
        Me.lblfrom = New System.Windows.Forms.Label
        Me.optSelectedDates = New System.Windows.Forms.RadioButton
        Me.optAll = New System.Windows.Forms.RadioButton
        Me.grpCall = New System.Windows.Forms.GroupBox
        Me.cmbClosureUsers = New System.Windows.Forms.ComboBox
        Me.cmbClosureGroups = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbAssignedUsers = New System.Windows.Forms.ComboBox
        Me.cmbAssignedGroups = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbLoggingUsers = New System.Windows.Forms.ComboBox
        Me.cmbLoggingGroups = New System.Windows.Forms.ComboBox
        Me.cmbIssues = New System.Windows.Forms.ComboBox
        Me.cmbIssueGroup = New System.Windows.Forms.ComboBox
        Me.cmbSeverity = New System.Windows.Forms.ComboBox
        Me.cmbStatus = New System.Windows.Forms.ComboBox
        Me.txtCustomerID = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCallID = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.grpCustomer = New System.Windows.Forms.GroupBox
        Me.CustomFieldPanel1 = New CustomFieldPanel
        Me.cmbCustGroup = New System.Windows.Forms.ComboBox
        Me.cmbSLA = New System.Windows.Forms.ComboBox
        Me.txtCustomerName = New System.Windows.Forms.TextBox
        Me.txtCustID = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GrpSave = New System.Windows.Forms.GroupBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.grpMain = New System.Windows.Forms.GroupBox
        Me.MegaDataGridView1 = New LorriLix.MegaDataGridView
        Me.ReportID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSReports = New LorriLix.DSReports
        Me.CallUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCall = New LorriLix.DSCall
        Me.CallgroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCustomer = New LorriLix.DSCustomer
        Me.GetSLAsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSLAConfig = New LorriLix.DSSLAConfig
        Me.GetIssuesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetIssueGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetSeveritiesAllBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportsTableAdapter = New LorriLix.DSReportsTableAdapters.ReportsTableAdapter
        Me.Get_IssueGroupsTableAdapter = New LorriLix.DSCallTableAdapters.Get_IssueGroupsTableAdapter
        Me.Get_IssuesTableAdapter = New LorriLix.DSCallTableAdapters.Get_IssuesTableAdapter
        Me.CallgroupsTableAdapter = New LorriLix.DSCallTableAdapters.CallgroupsTableAdapter
        Me.CallUsersTableAdapter = New LorriLix.DSCallTableAdapters.CallUsersTableAdapter
        Me.Get_Severities_AllTableAdapter = New LorriLix.DSCallTableAdapters.Get_Severities_AllTableAdapter
        Me.StatusTableAdapter = New LorriLix.DSCallTableAdapters.StatusTableAdapter
        Me.GetSLAsTableAdapter = New LorriLix.DSSLAConfigTableAdapters.GetSLAsTableAdapter
        Me.CustGroupsTableAdapter = New LorriLix.DSCustomerTableAdapters.CustGroupsTableAdapter
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.grpParameters.SuspendLayout()
        Me.GrpDates.SuspendLayout()
        Me.grpCall.SuspendLayout()
        Me.grpCustomer.SuspendLayout()
        Me.GrpSave.SuspendLayout()
        Me.grpMain.SuspendLayout()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CallUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CallgroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSLAsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSLAConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetIssuesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetIssueGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSeveritiesAllBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Controls.Add(Me.cmdsave)
        Me.Panel1.Controls.Add(Me.grpParameters)
        Me.Panel1.Controls.Add(Me.GrpSave)
        Me.Panel1.Controls.Add(Me.grpMain)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(841, 584)
        Me.Panel1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnback, Me.btnLastMonth, Me.btnThisMonth, Me.btnLastWeek, Me.btnThisWeek, Me.btnYesterday, Me.btnToday, Me.btnNext, Me.btnPrint, Me.btnCancel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(841, 25)
        Me.ToolStrip1.TabIndex = 31
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnback
        '
        Me.btnback.Enabled = False
        Me.btnback.Image = CType(resources.GetObject("btnback.Image"), System.Drawing.Image)
        Me.btnback.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnback.Name = "btnback"
        Me.btnback.Size = New System.Drawing.Size(49, 22)
        Me.btnback.Text = "Back"
        '
        'btnLastMonth
        '
        Me.btnLastMonth.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnLastMonth.Enabled = False
        Me.btnLastMonth.Image = CType(resources.GetObject("btnLastMonth.Image"), System.Drawing.Image)
        Me.btnLastMonth.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLastMonth.Name = "btnLastMonth"
        Me.btnLastMonth.Size = New System.Drawing.Size(110, 22)
        Me.btnLastMonth.Text = "Previous 30 Days"
        '
        'btnThisMonth
        '
        Me.btnThisMonth.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnThisMonth.Enabled = False
        Me.btnThisMonth.Image = CType(resources.GetObject("btnThisMonth.Image"), System.Drawing.Image)
        Me.btnThisMonth.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnThisMonth.Name = "btnThisMonth"
        Me.btnThisMonth.Size = New System.Drawing.Size(89, 22)
        Me.btnThisMonth.Text = "Last 30 Days"
        '
        'btnLastWeek
        '
        Me.btnLastWeek.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnLastWeek.Enabled = False
        Me.btnLastWeek.Image = CType(resources.GetObject("btnLastWeek.Image"), System.Drawing.Image)
        Me.btnLastWeek.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLastWeek.Name = "btnLastWeek"
        Me.btnLastWeek.Size = New System.Drawing.Size(104, 22)
        Me.btnLastWeek.Text = "Previous 7 Days"
        '
        'btnThisWeek
        '
        Me.btnThisWeek.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnThisWeek.Enabled = False
        Me.btnThisWeek.Image = CType(resources.GetObject("btnThisWeek.Image"), System.Drawing.Image)
        Me.btnThisWeek.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnThisWeek.Name = "btnThisWeek"
        Me.btnThisWeek.Size = New System.Drawing.Size(83, 22)
        Me.btnThisWeek.Text = "Last 7 Days"
        '
        'btnYesterday
        '
        Me.btnYesterday.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnYesterday.Enabled = False
        Me.btnYesterday.Image = CType(resources.GetObject("btnYesterday.Image"), System.Drawing.Image)
        Me.btnYesterday.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnYesterday.Name = "btnYesterday"
        Me.btnYesterday.Size = New System.Drawing.Size(76, 22)
        Me.btnYesterday.Text = "Yesterday"
        '
        'btnToday
        '
        Me.btnToday.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnToday.Enabled = False
        Me.btnToday.Image = CType(resources.GetObject("btnToday.Image"), System.Drawing.Image)
        Me.btnToday.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnToday.Name = "btnToday"
        Me.btnToday.Size = New System.Drawing.Size(57, 22)
        Me.btnToday.Text = "Today"
        '
        'btnNext
        '
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(50, 22)
        Me.btnNext.Text = "Next"
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(49, 22)
        Me.btnPrint.Text = "Print"
        '
        'btnCancel
        '
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(59, 22)
        Me.btnCancel.Text = "Cancel"
        '
        'cmdsave
        '
        Me.cmdsave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdsave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdsave.Location = New System.Drawing.Point(17, 545)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(114, 25)
        Me.cmdsave.TabIndex = 28
        Me.cmdsave.Text = "&Save"
        Me.cmdsave.UseVisualStyleBackColor = False
        Me.cmdsave.Visible = False
        '
        'grpParameters
        '
        Me.grpParameters.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpParameters.Controls.Add(Me.GrpDates)
        Me.grpParameters.Controls.Add(Me.grpCall)
        Me.grpParameters.Controls.Add(Me.grpCustomer)
        Me.grpParameters.Location = New System.Drawing.Point(17, 36)
        Me.grpParameters.Name = "grpParameters"
        Me.grpParameters.Size = New System.Drawing.Size(808, 503)
        Me.grpParameters.TabIndex = 30
        Me.grpParameters.TabStop = False
        Me.grpParameters.Text = "Parameters:"
        Me.grpParameters.Visible = False
        '
        'GrpDates
        '
        Me.GrpDates.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpDates.Controls.Add(Me.DateTo)
        Me.GrpDates.Controls.Add(Me.dateFrom)
        Me.GrpDates.Controls.Add(Me.lblTo)
        Me.GrpDates.Controls.Add(Me.lblfrom)
        Me.GrpDates.Controls.Add(Me.optSelectedDates)
        Me.GrpDates.Controls.Add(Me.optAll)
        Me.GrpDates.Location = New System.Drawing.Point(22, 22)
        Me.GrpDates.Name = "GrpDates"
        Me.GrpDates.Size = New System.Drawing.Size(770, 77)
        Me.GrpDates.TabIndex = 0
        Me.GrpDates.TabStop = False
        Me.GrpDates.Text = "Dates:"
        '
        'DateTo
        '
        Me.DateTo.Enabled = False
        Me.DateTo.Location = New System.Drawing.Point(538, 22)
        Me.DateTo.Name = "DateTo"
        Me.DateTo.Size = New System.Drawing.Size(187, 20)
        Me.DateTo.TabIndex = 5
        '
        'dateFrom
        '
        Me.dateFrom.Enabled = False
        Me.dateFrom.Location = New System.Drawing.Point(314, 23)
        Me.dateFrom.Name = "dateFrom"
        Me.dateFrom.Size = New System.Drawing.Size(189, 20)
        Me.dateFrom.TabIndex = 4
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Enabled = False
        Me.lblTo.Location = New System.Drawing.Point(509, 26)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(23, 13)
        Me.lblTo.TabIndex = 3
        Me.lblTo.Text = "To:"
        '
        'lblfrom
        '
        Me.lblfrom.AutoSize = True
        Me.lblfrom.Enabled = False
        Me.lblfrom.Location = New System.Drawing.Point(266, 26)
        Me.lblfrom.Name = "lblfrom"
        Me.lblfrom.Size = New System.Drawing.Size(33, 13)
        Me.lblfrom.TabIndex = 2
        Me.lblfrom.Text = "From:"
        '
        'optSelectedDates
        '
        Me.optSelectedDates.AutoSize = True
        Me.optSelectedDates.Location = New System.Drawing.Point(131, 23)
        Me.optSelectedDates.Name = "optSelectedDates"
        Me.optSelectedDates.Size = New System.Drawing.Size(98, 17)
        Me.optSelectedDates.TabIndex = 1
        Me.optSelectedDates.Text = "Selected Dates"
        Me.optSelectedDates.UseVisualStyleBackColor = True
        '
        'optAll
        '
        Me.optAll.AutoSize = True
        Me.optAll.Checked = True
        Me.optAll.Location = New System.Drawing.Point(30, 22)
        Me.optAll.Name = "optAll"
        Me.optAll.Size = New System.Drawing.Size(36, 17)
        Me.optAll.TabIndex = 0
        Me.optAll.TabStop = True
        Me.optAll.Text = "All"
        Me.optAll.UseVisualStyleBackColor = True
        '
        'grpCall
        '
        Me.grpCall.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCall.Controls.Add(Me.cmbClosureUsers)
        Me.grpCall.Controls.Add(Me.cmbClosureGroups)
        Me.grpCall.Controls.Add(Me.Label15)
        Me.grpCall.Controls.Add(Me.Label17)
        Me.grpCall.Controls.Add(Me.cmbAssignedUsers)
        Me.grpCall.Controls.Add(Me.cmbAssignedGroups)
        Me.grpCall.Controls.Add(Me.Label1)
        Me.grpCall.Controls.Add(Me.Label2)
        Me.grpCall.Controls.Add(Me.cmbLoggingUsers)
        Me.grpCall.Controls.Add(Me.cmbLoggingGroups)
        Me.grpCall.Controls.Add(Me.cmbIssues)
        Me.grpCall.Controls.Add(Me.cmbIssueGroup)
        Me.grpCall.Controls.Add(Me.cmbSeverity)
        Me.grpCall.Controls.Add(Me.cmbStatus)
        Me.grpCall.Controls.Add(Me.txtCustomerID)
        Me.grpCall.Controls.Add(Me.Label12)
        Me.grpCall.Controls.Add(Me.Label11)
        Me.grpCall.Controls.Add(Me.Label9)
        Me.grpCall.Controls.Add(Me.txtCallID)
        Me.grpCall.Controls.Add(Me.Label8)
        Me.grpCall.Controls.Add(Me.Label6)
        Me.grpCall.Controls.Add(Me.Label5)
        Me.grpCall.Controls.Add(Me.Label4)
        Me.grpCall.Controls.Add(Me.Label3)
        Me.grpCall.Location = New System.Drawing.Point(22, 105)
        Me.grpCall.Name = "grpCall"
        Me.grpCall.Size = New System.Drawing.Size(770, 382)
        Me.grpCall.TabIndex = 1
        Me.grpCall.TabStop = False
        Me.grpCall.Text = "Call Parameters:"
        Me.grpCall.UseCompatibleTextRendering = True
        Me.grpCall.Visible = False
        '
        'cmbClosureUsers
        '
        Me.cmbClosureUsers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClosureUsers.FormattingEnabled = True
        Me.cmbClosureUsers.Location = New System.Drawing.Point(445, 205)
        Me.cmbClosureUsers.Name = "cmbClosureUsers"
        Me.cmbClosureUsers.Size = New System.Drawing.Size(121, 21)
        Me.cmbClosureUsers.TabIndex = 28
        '
        'cmbClosureGroups
        '
        Me.cmbClosureGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbClosureGroups.FormattingEnabled = True
        Me.cmbClosureGroups.Location = New System.Drawing.Point(445, 168)
        Me.cmbClosureGroups.Name = "cmbClosureGroups"
        Me.cmbClosureGroups.Size = New System.Drawing.Size(121, 21)
        Me.cmbClosureGroups.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(326, 208)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(102, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Call Closure Analyst:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(326, 171)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 13)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "Call Closure Group:"
        '
        'cmbAssignedUsers
        '
        Me.cmbAssignedUsers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAssignedUsers.FormattingEnabled = True
        Me.cmbAssignedUsers.Location = New System.Drawing.Point(445, 133)
        Me.cmbAssignedUsers.Name = "cmbAssignedUsers"
        Me.cmbAssignedUsers.Size = New System.Drawing.Size(121, 21)
        Me.cmbAssignedUsers.TabIndex = 24
        '
        'cmbAssignedGroups
        '
        Me.cmbAssignedGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAssignedGroups.FormattingEnabled = True
        Me.cmbAssignedGroups.Location = New System.Drawing.Point(445, 96)
        Me.cmbAssignedGroups.Name = "cmbAssignedGroups"
        Me.cmbAssignedGroups.Size = New System.Drawing.Size(121, 21)
        Me.cmbAssignedGroups.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(326, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Call Assigned Analyst:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(326, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Call Assigned Group:"
        '
        'cmbLoggingUsers
        '
        Me.cmbLoggingUsers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLoggingUsers.FormattingEnabled = True
        Me.cmbLoggingUsers.Location = New System.Drawing.Point(445, 60)
        Me.cmbLoggingUsers.Name = "cmbLoggingUsers"
        Me.cmbLoggingUsers.Size = New System.Drawing.Size(121, 21)
        Me.cmbLoggingUsers.TabIndex = 20
        '
        'cmbLoggingGroups
        '
        Me.cmbLoggingGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLoggingGroups.FormattingEnabled = True
        Me.cmbLoggingGroups.Location = New System.Drawing.Point(445, 23)
        Me.cmbLoggingGroups.Name = "cmbLoggingGroups"
        Me.cmbLoggingGroups.Size = New System.Drawing.Size(121, 21)
        Me.cmbLoggingGroups.TabIndex = 19
        '
        'cmbIssues
        '
        Me.cmbIssues.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIssues.FormattingEnabled = True
        Me.cmbIssues.Location = New System.Drawing.Point(164, 202)
        Me.cmbIssues.Name = "cmbIssues"
        Me.cmbIssues.Size = New System.Drawing.Size(121, 21)
        Me.cmbIssues.TabIndex = 18
        '
        'cmbIssueGroup
        '
        Me.cmbIssueGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIssueGroup.FormattingEnabled = True
        Me.cmbIssueGroup.Location = New System.Drawing.Point(164, 165)
        Me.cmbIssueGroup.Name = "cmbIssueGroup"
        Me.cmbIssueGroup.Size = New System.Drawing.Size(121, 21)
        Me.cmbIssueGroup.TabIndex = 17
        '
        'cmbSeverity
        '
        Me.cmbSeverity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeverity.FormattingEnabled = True
        Me.cmbSeverity.Location = New System.Drawing.Point(164, 128)
        Me.cmbSeverity.Name = "cmbSeverity"
        Me.cmbSeverity.Size = New System.Drawing.Size(121, 21)
        Me.cmbSeverity.TabIndex = 16
        '
        'cmbStatus
        '
        Me.cmbStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStatus.FormattingEnabled = True
        Me.cmbStatus.Location = New System.Drawing.Point(164, 96)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Size = New System.Drawing.Size(121, 21)
        Me.cmbStatus.TabIndex = 15
        '
        'txtCustomerID
        '
        Me.txtCustomerID.Location = New System.Drawing.Point(185, 61)
        Me.txtCustomerID.MaxLength = 6
        Me.txtCustomerID.Name = "txtCustomerID"
        Me.txtCustomerID.Size = New System.Drawing.Size(100, 20)
        Me.txtCustomerID.TabIndex = 14
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(326, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Call Logging Analyst:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(326, 26)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Call Logging Group:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 205)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Issue:"
        '
        'txtCallID
        '
        Me.txtCallID.Location = New System.Drawing.Point(185, 24)
        Me.txtCallID.MaxLength = 6
        Me.txtCallID.Name = "txtCallID"
        Me.txtCallID.Size = New System.Drawing.Size(100, 20)
        Me.txtCallID.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(27, 168)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Issue Group:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(27, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Status:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(27, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Severity:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Customer ID:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(27, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Call ID:"
        '
        'grpCustomer
        '
        Me.grpCustomer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCustomer.Controls.Add(Me.CustomFieldPanel1)
        Me.grpCustomer.Controls.Add(Me.cmbCustGroup)
        Me.grpCustomer.Controls.Add(Me.cmbSLA)
        Me.grpCustomer.Controls.Add(Me.txtCustomerName)
        Me.grpCustomer.Controls.Add(Me.txtCustID)
        Me.grpCustomer.Controls.Add(Me.Label16)
        Me.grpCustomer.Controls.Add(Me.Label14)
        Me.grpCustomer.Controls.Add(Me.Label13)
        Me.grpCustomer.Controls.Add(Me.Label10)
        Me.grpCustomer.Location = New System.Drawing.Point(22, 105)
        Me.grpCustomer.Name = "grpCustomer"
        Me.grpCustomer.Size = New System.Drawing.Size(770, 382)
        Me.grpCustomer.TabIndex = 2
        Me.grpCustomer.TabStop = False
        Me.grpCustomer.Text = "Customer Parameters:"
        Me.grpCustomer.Visible = False
        '
        'CustomFieldPanel1
        '
        Me.CustomFieldPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomFieldPanel1.Location = New System.Drawing.Point(405, 28)
        Me.CustomFieldPanel1.Name = "CustomFieldPanel1"
        Me.CustomFieldPanel1.Size = New System.Drawing.Size(113, 102)
        Me.CustomFieldPanel1.TabIndex = 14
        '
        'cmbCustGroup
        '
        Me.cmbCustGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCustGroup.FormattingEnabled = True
        Me.cmbCustGroup.Location = New System.Drawing.Point(178, 141)
        Me.cmbCustGroup.Name = "cmbCustGroup"
        Me.cmbCustGroup.Size = New System.Drawing.Size(121, 21)
        Me.cmbCustGroup.TabIndex = 13
        '
        'cmbSLA
        '
        Me.cmbSLA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSLA.FormattingEnabled = True
        Me.cmbSLA.Location = New System.Drawing.Point(178, 105)
        Me.cmbSLA.Name = "cmbSLA"
        Me.cmbSLA.Size = New System.Drawing.Size(121, 21)
        Me.cmbSLA.TabIndex = 12
        '
        'txtCustomerName
        '
        Me.txtCustomerName.Location = New System.Drawing.Point(178, 62)
        Me.txtCustomerName.MaxLength = 100
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.Size = New System.Drawing.Size(121, 20)
        Me.txtCustomerName.TabIndex = 8
        '
        'txtCustID
        '
        Me.txtCustID.Location = New System.Drawing.Point(178, 30)
        Me.txtCustID.MaxLength = 6
        Me.txtCustID.Name = "txtCustID"
        Me.txtCustID.Size = New System.Drawing.Size(121, 20)
        Me.txtCustID.TabIndex = 7
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "SLA:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Customer Group:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Customer Name:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(18, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Customer ID:"
        '
        'GrpSave
        '
        Me.GrpSave.Controls.Add(Me.TextBox3)
        Me.GrpSave.Controls.Add(Me.Label19)
        Me.GrpSave.Location = New System.Drawing.Point(17, 35)
        Me.GrpSave.Name = "GrpSave"
        Me.GrpSave.Size = New System.Drawing.Size(809, 498)
        Me.GrpSave.TabIndex = 29
        Me.GrpSave.TabStop = False
        Me.GrpSave.Text = "Save Report:"
        Me.GrpSave.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(105, 61)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(43, 64)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Report ID:"
        '
        'grpMain
        '
        Me.grpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMain.Controls.Add(Me.MegaDataGridView1)
        Me.grpMain.Location = New System.Drawing.Point(17, 36)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(808, 503)
        Me.grpMain.TabIndex = 23
        Me.grpMain.TabStop = False
        Me.grpMain.Text = "Main"
        '
        'MegaDataGridView1
        '
        Me.MegaDataGridView1.AllowUserToAddRows = False
        Me.MegaDataGridView1.AllowUserToDeleteRows = False
        Me.MegaDataGridView1.AllowUserToOrderColumns = True
        Me.MegaDataGridView1.AllowUserToResizeRows = False
        Me.MegaDataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MegaDataGridView1.AutoGenerateColumns = False
        Me.MegaDataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.MegaDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReportID, Me.ReportName, Me.ReportDesc})
        Me.MegaDataGridView1.DataSource = Me.ReportsBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView1.DefaultCellStyle = DataGridViewCellStyle10
        Me.MegaDataGridView1.Location = New System.Drawing.Point(6, 19)
        Me.MegaDataGridView1.MultiSelect = False
        Me.MegaDataGridView1.Name = "MegaDataGridView1"
        Me.MegaDataGridView1.ReadOnly = True
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MegaDataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.MegaDataGridView1.RowHeadersVisible = False
        Me.MegaDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView1.Size = New System.Drawing.Size(786, 468)
        Me.MegaDataGridView1.TabIndex = 5
        '
        'ReportID
        '
        Me.ReportID.DataPropertyName = "ReportID"
        DataGridViewCellStyle12.Format = "000000"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.ReportID.DefaultCellStyle = DataGridViewCellStyle12
        Me.ReportID.FillWeight = 30.0!
        Me.ReportID.HeaderText = "Report ID"
        Me.ReportID.Name = "ReportID"
        Me.ReportID.ReadOnly = True
        '
        'ReportName
        '
        Me.ReportName.DataPropertyName = "ReportName"
        Me.ReportName.FillWeight = 70.0!
        Me.ReportName.HeaderText = "Report Name"
        Me.ReportName.Name = "ReportName"
        Me.ReportName.ReadOnly = True
        '
        'ReportDesc
        '
        Me.ReportDesc.DataPropertyName = "ReportDesc"
        Me.ReportDesc.HeaderText = "Report Description"
        Me.ReportDesc.Name = "ReportDesc"
        Me.ReportDesc.ReadOnly = True
        '
        'ReportsBindingSource
        '
        Me.ReportsBindingSource.DataMember = "Reports"
        Me.ReportsBindingSource.DataSource = Me.DSReports
        '
        'DSReports
        '
        Me.DSReports.DataSetName = "DSReports"
        Me.DSReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CallUsersBindingSource
        '
        Me.CallUsersBindingSource.DataMember = "CallUsers"
        Me.CallUsersBindingSource.DataSource = Me.DSCall
        '
        'DSCall
        '
        Me.DSCall.DataSetName = "DSCall"
        Me.DSCall.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CallgroupsBindingSource
        '
        Me.CallgroupsBindingSource.DataMember = "Callgroups"
        Me.CallgroupsBindingSource.DataSource = Me.DSCall
        '
        'CustGroupsBindingSource
        '
        Me.CustGroupsBindingSource.DataMember = "CustGroups"
        Me.CustGroupsBindingSource.DataSource = Me.DSCustomer
        '
        'DSCustomer
        '
        Me.DSCustomer.DataSetName = "DSCustomer"
        Me.DSCustomer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetSLAsBindingSource
        '
        Me.GetSLAsBindingSource.DataMember = "GetSLAs"
        Me.GetSLAsBindingSource.DataSource = Me.DSSLAConfig
        '
        'DSSLAConfig
        '
        Me.DSSLAConfig.DataSetName = "DSSLAConfig"
        Me.DSSLAConfig.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetIssuesBindingSource
        '
        Me.GetIssuesBindingSource.DataMember = "Get_Issues"
        Me.GetIssuesBindingSource.DataSource = Me.DSCall
        '
        'GetIssueGroupsBindingSource
        '
        Me.GetIssueGroupsBindingSource.DataMember = "Get_IssueGroups"
        Me.GetIssueGroupsBindingSource.DataSource = Me.DSCall
        '
        'GetSeveritiesAllBindingSource
        '
        Me.GetSeveritiesAllBindingSource.DataMember = "Get_Severities_All"
        Me.GetSeveritiesAllBindingSource.DataSource = Me.DSCall
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "Status"
        Me.StatusBindingSource.DataSource = Me.DSCall
        '
        'ReportsTableAdapter
        '
        Me.ReportsTableAdapter.ClearBeforeFill = True
        '
        'Get_IssueGroupsTableAdapter
        '
        Me.Get_IssueGroupsTableAdapter.ClearBeforeFill = True
        '
        'Get_IssuesTableAdapter
        '
        Me.Get_IssuesTableAdapter.ClearBeforeFill = True
        '
        'CallgroupsTableAdapter
        '
        Me.CallgroupsTableAdapter.ClearBeforeFill = True
        '
        'CallUsersTableAdapter
        '
        Me.CallUsersTableAdapter.ClearBeforeFill = True
        '
        'Get_Severities_AllTableAdapter
        '
        Me.Get_Severities_AllTableAdapter.ClearBeforeFill = True
        '
        'StatusTableAdapter
        '
        Me.StatusTableAdapter.ClearBeforeFill = True
        '
        'GetSLAsTableAdapter
        '
        Me.GetSLAsTableAdapter.ClearBeforeFill = True
        '
        'CustGroupsTableAdapter
        '
        Me.CustGroupsTableAdapter.ClearBeforeFill = True
        '
        'contReportBuilder
        '
        Me.Controls.Add(Me.Panel1)
        Me.Name = "contReportBuilder"
        Me.Size = New System.Drawing.Size(841, 584)
        Me.TabImage = CType(resources.GetObject("$this.TabImage"), System.Drawing.Image)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.grpParameters.ResumeLayout(False)
        Me.GrpDates.ResumeLayout(False)
        Me.GrpDates.PerformLayout()
        Me.grpCall.ResumeLayout(False)
        Me.grpCall.PerformLayout()
        Me.grpCustomer.ResumeLayout(False)
        Me.grpCustomer.PerformLayout()
        Me.GrpSave.ResumeLayout(False)
        Me.GrpSave.PerformLayout()
        Me.grpMain.ResumeLayout(False)
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CallUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CallgroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSLAsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSLAConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetIssuesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetIssueGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSeveritiesAllBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSReports As LorriLix.DSReports
    Friend WithEvents ReportsTableAdapter As LorriLix.DSReportsTableAdapters.ReportsTableAdapter
    Friend WithEvents grpMain As System.Windows.Forms.GroupBox
    Friend WithEvents MegaDataGridView1 As LorriLix.MegaDataGridView
    Friend WithEvents CallUsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSCall As LorriLix.DSCall
    Friend WithEvents CallgroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetIssuesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetIssueGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetSeveritiesAllBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Get_IssueGroupsTableAdapter As LorriLix.DSCallTableAdapters.Get_IssueGroupsTableAdapter
    Friend WithEvents Get_IssuesTableAdapter As LorriLix.DSCallTableAdapters.Get_IssuesTableAdapter
    Friend WithEvents CallgroupsTableAdapter As LorriLix.DSCallTableAdapters.CallgroupsTableAdapter
    Friend WithEvents CallUsersTableAdapter As LorriLix.DSCallTableAdapters.CallUsersTableAdapter
    Friend WithEvents Get_Severities_AllTableAdapter As LorriLix.DSCallTableAdapters.Get_Severities_AllTableAdapter
    Friend WithEvents StatusTableAdapter As LorriLix.DSCallTableAdapters.StatusTableAdapter
    Friend WithEvents CustGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSCustomer As LorriLix.DSCustomer
    Friend WithEvents GetSLAsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSSLAConfig As LorriLix.DSSLAConfig
    Friend WithEvents GetSLAsTableAdapter As LorriLix.DSSLAConfigTableAdapters.GetSLAsTableAdapter
    Friend WithEvents CustGroupsTableAdapter As LorriLix.DSCustomerTableAdapters.CustGroupsTableAdapter
    Friend WithEvents cmdsave As System.Windows.Forms.Button
    Friend WithEvents GrpSave As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents grpParameters As System.Windows.Forms.GroupBox
    Friend WithEvents GrpDates As System.Windows.Forms.GroupBox
    Friend WithEvents DateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents lblfrom As System.Windows.Forms.Label
    Friend WithEvents optSelectedDates As System.Windows.Forms.RadioButton
    Friend WithEvents optAll As System.Windows.Forms.RadioButton
    Friend WithEvents grpCustomer As System.Windows.Forms.GroupBox
    Friend WithEvents CustomFieldPanel1 As CustomFieldPanel
    Friend WithEvents cmbCustGroup As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSLA As System.Windows.Forms.ComboBox
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents txtCustID As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents grpCall As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLoggingUsers As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLoggingGroups As System.Windows.Forms.ComboBox
    Friend WithEvents cmbIssues As System.Windows.Forms.ComboBox
    Friend WithEvents cmbIssueGroup As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSeverity As System.Windows.Forms.ComboBox
    Friend WithEvents cmbStatus As System.Windows.Forms.ComboBox
    Friend WithEvents txtCustomerID As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtCallID As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ReportID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbClosureUsers As System.Windows.Forms.ComboBox
    Friend WithEvents cmbClosureGroups As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbAssignedUsers As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAssignedGroups As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnback As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLastMonth As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnThisMonth As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLastWeek As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnThisWeek As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnYesterday As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnToday As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton

End Class
