<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.SandDockManager1 = New TD.SandDock.SandDockManager()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCalls = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCustomers = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuKB = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuStats = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdminOpts = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatabaseAdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestErrorSubmissionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenceKeyInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyNowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterFreeCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeaveFeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.Toolbar_Calls = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar_Customers = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Toolbar_Knowledge = New System.Windows.Forms.ToolStripButton()
        Me.ToolBar_Reports = New System.Windows.Forms.ToolStripButton()
        Me.Toolbar_Stats = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComms = New System.Windows.Forms.ToolStripButton()
        Me.RefreshData = New System.Windows.Forms.ToolStripButton()
        Me.ToolBar_Help = New System.Windows.Forms.ToolStripButton()
        Me.ToolbarBack = New System.Windows.Forms.ToolStripSplitButton()
        Me.ToolbarForward = New System.Windows.Forms.ToolStripSplitButton()
        Me.Toolbar_BuyNow = New System.Windows.Forms.ToolStripButton()
        Me.txtOpenCall = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.txtOpenCustomer = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.User_lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Group_lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblDataStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Status_lbl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLiteInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusUpgrade = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DsCustomers = New LorriLix.DSCustomers()
        Me.CustomersTableAdapter = New LorriLix.DSCustomersTableAdapters.CustomersTableAdapter()
        Me.DsCustomFields1 = New LorriLix.DSCustomFields()
        Me.CustomFieldsTableAdapter1 = New LorriLix.DSCustomFieldsTableAdapters.CustomFieldsTableAdapter()
        Me.DropDownValuesTableAdapter1 = New LorriLix.DSCustomFieldsTableAdapters.DropDownValuesTableAdapter()
        Me.DsCalls = New LorriLix.DSCalls()
        Me.UsersTableAdapter = New LorriLix.DSCallsTableAdapters.UsersTableAdapter()
        Me.GroupsTableAdapter = New LorriLix.DSCallsTableAdapters.GroupsTableAdapter()
        Me.GetcallsTableAdapter = New LorriLix.DSCallsTableAdapters.getcallsTableAdapter()
        Me.UsersTableAdapter1 = New LorriLix.DSUsersTableAdapters.UsersTableAdapter()
        Me.GroupCallsTableAdapter = New LorriLix.DSCallsTableAdapters.GroupCallsTableAdapter()
        Me.AnalystCallsTableAdapter = New LorriLix.DSCallsTableAdapters.AnalystCallsTableAdapter()
        Me.GetHoursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Get_HoursTableAdapter = New LorriLix.DSCustomersTableAdapters.Get_HoursTableAdapter()
        Me.DSCall = New LorriLix.DSCall()
        Me.GetCallBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetCallTableAdapter = New LorriLix.DSCallTableAdapters.GetCallTableAdapter()
        Me.DSCustomer = New LorriLix.DSCustomer()
        Me.GetCustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetCustomerTableAdapter = New LorriLix.DSCustomerTableAdapters.GetCustomerTableAdapter()
        Me.KBase = New LorriLix.KBase()
        Me.KbaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KbaseTableAdapter = New LorriLix.KBaseTableAdapters.KbaseTableAdapter()
        Me.DSEmailSettings = New LorriLix.DSEmailSettings()
        Me.EmailSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmailSettingsTableAdapter = New LorriLix.DSEmailSettingsTableAdapters.EmailSettingsTableAdapter()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.DsCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCustomFields1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCalls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetHoursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetCallBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetCustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KbaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSEmailSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SandDockManager1
        '
        Me.SandDockManager1.DockSystemContainer = Me
        Me.SandDockManager1.OwnerForm = Me
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageList1.Images.SetKeyName(0, "Search_1.ico")
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.ToolsMenu, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1014, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCalls, Me.mnuCustomers, Me.mnuKB, Me.mnuReports, Me.mnuStats, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(35, 20)
        Me.FileMenu.Text = "&File"
        '
        'mnuCalls
        '
        Me.mnuCalls.Name = "mnuCalls"
        Me.mnuCalls.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.mnuCalls.Size = New System.Drawing.Size(175, 22)
        Me.mnuCalls.Text = "Calls"
        '
        'mnuCustomers
        '
        Me.mnuCustomers.Name = "mnuCustomers"
        Me.mnuCustomers.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.mnuCustomers.Size = New System.Drawing.Size(175, 22)
        Me.mnuCustomers.Text = "Customers"
        '
        'mnuKB
        '
        Me.mnuKB.Name = "mnuKB"
        Me.mnuKB.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.mnuKB.Size = New System.Drawing.Size(175, 22)
        Me.mnuKB.Text = "Knowledge"
        '
        'mnuReports
        '
        Me.mnuReports.Name = "mnuReports"
        Me.mnuReports.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.mnuReports.Size = New System.Drawing.Size(175, 22)
        Me.mnuReports.Text = "Reports"
        '
        'mnuStats
        '
        Me.mnuStats.Name = "mnuStats"
        Me.mnuStats.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.mnuStats.Size = New System.Drawing.Size(175, 22)
        Me.mnuStats.Text = "Stats"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(172, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(41, 20)
        Me.ViewMenu.Text = "&View"
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.ToolBarToolStripMenuItem.Text = "&Toolbar"
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.StatusBarToolStripMenuItem.Text = "&Status Bar"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdminOpts, Me.DatabaseAdminToolStripMenuItem, Me.RestoreDatabaseToolStripMenuItem, Me.TestErrorSubmissionToolStripMenuItem, Me.LicenceKeyInfoToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(44, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'AdminOpts
        '
        Me.AdminOpts.Name = "AdminOpts"
        Me.AdminOpts.Size = New System.Drawing.Size(187, 22)
        Me.AdminOpts.Text = "Admin Options"
        '
        'DatabaseAdminToolStripMenuItem
        '
        Me.DatabaseAdminToolStripMenuItem.Name = "DatabaseAdminToolStripMenuItem"
        Me.DatabaseAdminToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.DatabaseAdminToolStripMenuItem.Text = "Backup Database"
        '
        'RestoreDatabaseToolStripMenuItem
        '
        Me.RestoreDatabaseToolStripMenuItem.Name = "RestoreDatabaseToolStripMenuItem"
        Me.RestoreDatabaseToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.RestoreDatabaseToolStripMenuItem.Text = "Restore Database"
        '
        'TestErrorSubmissionToolStripMenuItem
        '
        Me.TestErrorSubmissionToolStripMenuItem.Name = "TestErrorSubmissionToolStripMenuItem"
        Me.TestErrorSubmissionToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.TestErrorSubmissionToolStripMenuItem.Text = "Test error submission"
        Me.TestErrorSubmissionToolStripMenuItem.Visible = False
        '
        'LicenceKeyInfoToolStripMenuItem
        '
        Me.LicenceKeyInfoToolStripMenuItem.Name = "LicenceKeyInfoToolStripMenuItem"
        Me.LicenceKeyInfoToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.LicenceKeyInfoToolStripMenuItem.Text = "Licence Key Info"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.AboutToolStripMenuItem, Me.BuyNowToolStripMenuItem, Me.RegisterFreeCopyToolStripMenuItem, Me.LeaveFeedbackToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(40, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'BuyNowToolStripMenuItem
        '
        Me.BuyNowToolStripMenuItem.Name = "BuyNowToolStripMenuItem"
        Me.BuyNowToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.BuyNowToolStripMenuItem.Text = "Buy Now"
        '
        'RegisterFreeCopyToolStripMenuItem
        '
        Me.RegisterFreeCopyToolStripMenuItem.Name = "RegisterFreeCopyToolStripMenuItem"
        Me.RegisterFreeCopyToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.RegisterFreeCopyToolStripMenuItem.Text = "Register Free Copy"
        Me.RegisterFreeCopyToolStripMenuItem.Visible = False
        '
        'LeaveFeedbackToolStripMenuItem
        '
        Me.LeaveFeedbackToolStripMenuItem.Name = "LeaveFeedbackToolStripMenuItem"
        Me.LeaveFeedbackToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.LeaveFeedbackToolStripMenuItem.Text = "Leave Feedback"
        '
        'ToolStrip
        '
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(28, 28)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Toolbar_Calls, Me.Toolbar_Customers, Me.ToolStripSeparator1, Me.Toolbar_Knowledge, Me.ToolBar_Reports, Me.Toolbar_Stats, Me.ToolStripComms, Me.RefreshData, Me.ToolBar_Help, Me.ToolbarBack, Me.ToolbarForward, Me.Toolbar_BuyNow, Me.txtOpenCall, Me.ToolStripLabel1, Me.txtOpenCustomer, Me.ToolStripLabel2})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1014, 35)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'Toolbar_Calls
        '
        Me.Toolbar_Calls.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_Calls.Image = CType(resources.GetObject("Toolbar_Calls.Image"), System.Drawing.Image)
        Me.Toolbar_Calls.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_Calls.Name = "Toolbar_Calls"
        Me.Toolbar_Calls.Size = New System.Drawing.Size(32, 32)
        Me.Toolbar_Calls.Text = "Calls"
        Me.Toolbar_Calls.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Toolbar_Customers
        '
        Me.Toolbar_Customers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_Customers.Image = CType(resources.GetObject("Toolbar_Customers.Image"), System.Drawing.Image)
        Me.Toolbar_Customers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_Customers.Name = "Toolbar_Customers"
        Me.Toolbar_Customers.Size = New System.Drawing.Size(32, 32)
        Me.Toolbar_Customers.Text = "Customers"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 35)
        '
        'Toolbar_Knowledge
        '
        Me.Toolbar_Knowledge.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_Knowledge.Image = CType(resources.GetObject("Toolbar_Knowledge.Image"), System.Drawing.Image)
        Me.Toolbar_Knowledge.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_Knowledge.Name = "Toolbar_Knowledge"
        Me.Toolbar_Knowledge.Size = New System.Drawing.Size(32, 32)
        Me.Toolbar_Knowledge.Text = "Knowledge Base"
        '
        'ToolBar_Reports
        '
        Me.ToolBar_Reports.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolBar_Reports.Image = CType(resources.GetObject("ToolBar_Reports.Image"), System.Drawing.Image)
        Me.ToolBar_Reports.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolBar_Reports.Name = "ToolBar_Reports"
        Me.ToolBar_Reports.Size = New System.Drawing.Size(32, 32)
        Me.ToolBar_Reports.Text = "Reports"
        '
        'Toolbar_Stats
        '
        Me.Toolbar_Stats.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_Stats.Image = CType(resources.GetObject("Toolbar_Stats.Image"), System.Drawing.Image)
        Me.Toolbar_Stats.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_Stats.Name = "Toolbar_Stats"
        Me.Toolbar_Stats.Size = New System.Drawing.Size(32, 32)
        Me.Toolbar_Stats.Text = "Stats"
        '
        'ToolStripComms
        '
        Me.ToolStripComms.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripComms.Image = CType(resources.GetObject("ToolStripComms.Image"), System.Drawing.Image)
        Me.ToolStripComms.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripComms.Name = "ToolStripComms"
        Me.ToolStripComms.Size = New System.Drawing.Size(32, 32)
        Me.ToolStripComms.Text = "Email"
        '
        'RefreshData
        '
        Me.RefreshData.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RefreshData.Image = CType(resources.GetObject("RefreshData.Image"), System.Drawing.Image)
        Me.RefreshData.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RefreshData.Name = "RefreshData"
        Me.RefreshData.Size = New System.Drawing.Size(32, 32)
        Me.RefreshData.Text = "Refresh Data"
        '
        'ToolBar_Help
        '
        Me.ToolBar_Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolBar_Help.Image = CType(resources.GetObject("ToolBar_Help.Image"), System.Drawing.Image)
        Me.ToolBar_Help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolBar_Help.Name = "ToolBar_Help"
        Me.ToolBar_Help.Size = New System.Drawing.Size(32, 32)
        Me.ToolBar_Help.Text = "Help"
        '
        'ToolbarBack
        '
        Me.ToolbarBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolbarBack.Enabled = False
        Me.ToolbarBack.Image = CType(resources.GetObject("ToolbarBack.Image"), System.Drawing.Image)
        Me.ToolbarBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarBack.Name = "ToolbarBack"
        Me.ToolbarBack.Size = New System.Drawing.Size(44, 32)
        Me.ToolbarBack.Text = "Back"
        Me.ToolbarBack.Visible = False
        '
        'ToolbarForward
        '
        Me.ToolbarForward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolbarForward.Enabled = False
        Me.ToolbarForward.Image = CType(resources.GetObject("ToolbarForward.Image"), System.Drawing.Image)
        Me.ToolbarForward.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolbarForward.Name = "ToolbarForward"
        Me.ToolbarForward.Size = New System.Drawing.Size(44, 32)
        Me.ToolbarForward.Text = "Forward"
        Me.ToolbarForward.Visible = False
        '
        'Toolbar_BuyNow
        '
        Me.Toolbar_BuyNow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Toolbar_BuyNow.Image = CType(resources.GetObject("Toolbar_BuyNow.Image"), System.Drawing.Image)
        Me.Toolbar_BuyNow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Toolbar_BuyNow.Name = "Toolbar_BuyNow"
        Me.Toolbar_BuyNow.Size = New System.Drawing.Size(32, 32)
        Me.Toolbar_BuyNow.Text = "Buy Now"
        Me.Toolbar_BuyNow.Visible = False
        '
        'txtOpenCall
        '
        Me.txtOpenCall.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.txtOpenCall.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOpenCall.MaxLength = 6
        Me.txtOpenCall.Name = "txtOpenCall"
        Me.txtOpenCall.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        Me.txtOpenCall.Size = New System.Drawing.Size(100, 35)
        ' Mono lays a tool strip's text box out at its preferred width, which is 0 while it is empty.
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(51, 32)
        Me.ToolStripLabel1.Text = "Find Call:"
        '
        'txtOpenCustomer
        '
        Me.txtOpenCustomer.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.txtOpenCustomer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOpenCustomer.MaxLength = 6
        Me.txtOpenCustomer.Name = "txtOpenCustomer"
        Me.txtOpenCustomer.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        Me.txtOpenCustomer.Size = New System.Drawing.Size(100, 35)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(80, 32)
        Me.ToolStripLabel2.Text = "Find Customer:"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.User_lbl, Me.Group_lbl, Me.lblDataStatus, Me.Status_lbl, Me.ToolStripStatusLiteInfo, Me.ToolStripStatusUpgrade})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 717)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip.Size = New System.Drawing.Size(1014, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'User_lbl
        '
        Me.User_lbl.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.User_lbl.AutoSize = False
        Me.User_lbl.Name = "User_lbl"
        Me.User_lbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.User_lbl.Size = New System.Drawing.Size(130, 17)
        Me.User_lbl.Text = "User"
        Me.User_lbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Group_lbl
        '
        Me.Group_lbl.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.Group_lbl.Name = "Group_lbl"
        Me.Group_lbl.Size = New System.Drawing.Size(36, 17)
        Me.Group_lbl.Text = "Group"
        '
        'lblDataStatus
        '
        Me.lblDataStatus.Name = "lblDataStatus"
        Me.lblDataStatus.Size = New System.Drawing.Size(116, 17)
        Me.lblDataStatus.Text = "Data last refreshed at "
        '
        'Status_lbl
        '
        Me.Status_lbl.AutoSize = False
        Me.Status_lbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Status_lbl.Name = "Status_lbl"
        Me.Status_lbl.Size = New System.Drawing.Size(200, 17)
        '
        'ToolStripStatusLiteInfo
        '
        Me.ToolStripStatusLiteInfo.Name = "ToolStripStatusLiteInfo"
        Me.ToolStripStatusLiteInfo.Size = New System.Drawing.Size(346, 17)
        Me.ToolStripStatusLiteInfo.Text = "SBS Lite is limited to 500 customers, 1000 calls and 5 concurrent users."
        Me.ToolStripStatusLiteInfo.Visible = False
        '
        'ToolStripStatusUpgrade
        '
        Me.ToolStripStatusUpgrade.IsLink = True
        Me.ToolStripStatusUpgrade.Name = "ToolStripStatusUpgrade"
        Me.ToolStripStatusUpgrade.Size = New System.Drawing.Size(166, 17)
        Me.ToolStripStatusUpgrade.Text = "Upgrade to our Pro version here."
        Me.ToolStripStatusUpgrade.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 60000
        '
        'DsCustomers
        '
        Me.DsCustomers.DataSetName = "DSCustomers"
        Me.DsCustomers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'DsCustomFields1
        '
        Me.DsCustomFields1.DataSetName = "DSCustomFields"
        Me.DsCustomFields1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomFieldsTableAdapter1
        '
        Me.CustomFieldsTableAdapter1.ClearBeforeFill = True
        '
        'DropDownValuesTableAdapter1
        '
        Me.DropDownValuesTableAdapter1.ClearBeforeFill = True
        '
        'DsCalls
        '
        Me.DsCalls.DataSetName = "DSCalls"
        Me.DsCalls.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'GroupsTableAdapter
        '
        Me.GroupsTableAdapter.ClearBeforeFill = True
        '
        'GetcallsTableAdapter
        '
        Me.GetcallsTableAdapter.ClearBeforeFill = True
        '
        'UsersTableAdapter1
        '
        Me.UsersTableAdapter1.ClearBeforeFill = True
        '
        'GroupCallsTableAdapter
        '
        Me.GroupCallsTableAdapter.ClearBeforeFill = True
        '
        'AnalystCallsTableAdapter
        '
        Me.AnalystCallsTableAdapter.ClearBeforeFill = True
        '
        'GetHoursBindingSource
        '
        Me.GetHoursBindingSource.DataMember = "Get_Hours"
        Me.GetHoursBindingSource.DataSource = Me.DsCustomers
        '
        'Get_HoursTableAdapter
        '
        Me.Get_HoursTableAdapter.ClearBeforeFill = True
        '
        'DSCall
        '
        Me.DSCall.DataSetName = "DSCall"
        Me.DSCall.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetCallBindingSource
        '
        Me.GetCallBindingSource.DataMember = "GetCall"
        Me.GetCallBindingSource.DataSource = Me.DSCall
        '
        'GetCallTableAdapter
        '
        Me.GetCallTableAdapter.ClearBeforeFill = True
        '
        'DSCustomer
        '
        Me.DSCustomer.DataSetName = "DSCustomer"
        Me.DSCustomer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetCustomerBindingSource
        '
        Me.GetCustomerBindingSource.DataMember = "GetCustomer"
        Me.GetCustomerBindingSource.DataSource = Me.DSCustomer
        '
        'GetCustomerTableAdapter
        '
        Me.GetCustomerTableAdapter.ClearBeforeFill = True
        '
        'KBase
        '
        Me.KBase.DataSetName = "KBase"
        Me.KBase.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KbaseBindingSource
        '
        Me.KbaseBindingSource.DataMember = "Kbase"
        Me.KbaseBindingSource.DataSource = Me.KBase
        '
        'KbaseTableAdapter
        '
        Me.KbaseTableAdapter.ClearBeforeFill = True
        '
        'DSEmailSettings
        '
        Me.DSEmailSettings.DataSetName = "DSEmailSettings"
        Me.DSEmailSettings.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmailSettingsBindingSource
        '
        Me.EmailSettingsBindingSource.DataMember = "EmailSettings"
        Me.EmailSettingsBindingSource.DataSource = Me.DSEmailSettings
        '
        'EmailSettingsTableAdapter
        '
        Me.EmailSettingsTableAdapter.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 739)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("WindowState", Global.LorriLix.My.MySettings.Default, "WindowState", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "frmMain"
        Me.Text = "JalroBex"
        Me.WindowState = Global.LorriLix.My.MySettings.Default.WindowState
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.DsCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCustomFields1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCalls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetHoursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetCallBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetCustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KbaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSEmailSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_Calls As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolbar_Customers As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolBar_Help As System.Windows.Forms.ToolStripButton
    Friend WithEvents SandDockManager1 As TD.SandDock.SandDockManager
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DsCalls As LorriLix.DSCalls
    Friend WithEvents UsersTableAdapter As LorriLix.DSCallsTableAdapters.UsersTableAdapter
    Friend WithEvents GroupsTableAdapter As LorriLix.DSCallsTableAdapters.GroupsTableAdapter
    Friend WithEvents DsCustomers As LorriLix.DSCustomers
    Friend WithEvents CustomersTableAdapter As LorriLix.DSCustomersTableAdapters.CustomersTableAdapter
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents RefreshData As System.Windows.Forms.ToolStripButton
    Friend WithEvents User_lbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Group_lbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DsCustomFields1 As LorriLix.DSCustomFields
    Friend WithEvents CustomFieldsTableAdapter1 As LorriLix.DSCustomFieldsTableAdapters.CustomFieldsTableAdapter
    Friend WithEvents GetcallsTableAdapter As LorriLix.DSCallsTableAdapters.getcallsTableAdapter
    Friend WithEvents DropDownValuesTableAdapter1 As LorriLix.DSCustomFieldsTableAdapters.DropDownValuesTableAdapter
    Friend WithEvents ToolBar_Reports As System.Windows.Forms.ToolStripButton
    Friend WithEvents UsersTableAdapter1 As LorriLix.DSUsersTableAdapters.UsersTableAdapter
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupCallsTableAdapter As LorriLix.DSCallsTableAdapters.GroupCallsTableAdapter
    Friend WithEvents AnalystCallsTableAdapter As LorriLix.DSCallsTableAdapters.AnalystCallsTableAdapter
    Friend WithEvents Status_lbl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Toolbar_Knowledge As System.Windows.Forms.ToolStripButton
    Friend WithEvents GetHoursBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Get_HoursTableAdapter As LorriLix.DSCustomersTableAdapters.Get_HoursTableAdapter
    Friend WithEvents BuyNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_BuyNow As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtOpenCall As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents DSCall As LorriLix.DSCall
    Friend WithEvents GetCallBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetCallTableAdapter As LorriLix.DSCallTableAdapters.GetCallTableAdapter
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DatabaseAdminToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtOpenCustomer As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents DSCustomer As LorriLix.DSCustomer
    Friend WithEvents GetCustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetCustomerTableAdapter As LorriLix.DSCustomerTableAdapters.GetCustomerTableAdapter
    Friend WithEvents KBase As LorriLix.KBase
    Friend WithEvents KbaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KbaseTableAdapter As LorriLix.KBaseTableAdapters.KbaseTableAdapter
    Friend WithEvents ToolbarBack As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolbarForward As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AdminOpts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCalls As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCustomers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuKB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar_Stats As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuStats As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblDataStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TestErrorSubmissionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenceKeyInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterFreeCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeaveFeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLiteInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusUpgrade As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripComms As System.Windows.Forms.ToolStripButton
    Friend WithEvents DSEmailSettings As LorriLix.DSEmailSettings
    Friend WithEvents EmailSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmailSettingsTableAdapter As LorriLix.DSEmailSettingsTableAdapters.EmailSettingsTableAdapter

End Class
