Imports System.ComponentModel
Imports TD.SandDock


Partial Public Class frmAdminOpts
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DocumentContainer1 As TD.SandDock.DocumentContainer
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdminOpts))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.TabbedDocument1 = New TD.SandDock.TabbedDocument
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Details_frame = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.SLATimes_Grid = New LorriLix.MegaDataGridView
        Me.SLAIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLANameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HoursDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GetSLATimesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSLAConfig = New LorriLix.DSSLAConfig
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Notes_txt = New System.Windows.Forms.TextBox
        Me.GetSeveritesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSeverity = New LorriLix.DSSeverity
        Me.Label6 = New System.Windows.Forms.Label
        Me.Colour_ID_txt = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SeverityDesc_txt = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.SeverityID_txt = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Purple_cmd = New System.Windows.Forms.Button
        Me.LightGreen_cmd = New System.Windows.Forms.Button
        Me.Orange_cmd = New System.Windows.Forms.Button
        Me.Yellow_cmd = New System.Windows.Forms.Button
        Me.Blue_cmd = New System.Windows.Forms.Button
        Me.Plumb_cmd = New System.Windows.Forms.Button
        Me.Red_cmd = New System.Windows.Forms.Button
        Me.Green_cmd = New System.Windows.Forms.Button
        Me.Update_cmd = New System.Windows.Forms.Button
        Me.Cancel_cmd = New System.Windows.Forms.Button
        Me.Main_frame = New System.Windows.Forms.GroupBox
        Me.Edit_cmd = New System.Windows.Forms.Button
        Me.Add_cmd = New System.Windows.Forms.Button
        Me.Delete_cmd = New System.Windows.Forms.Button
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.TabbedDocument2 = New TD.SandDock.TabbedDocument
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.SLA_Summary = New System.Windows.Forms.GroupBox
        Me.SLAGrid = New LorriLix.MegaDataGridView
        Me.SLAIDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLANameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GetSLAsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdEditSLA = New System.Windows.Forms.Button
        Me.cmdAddSla = New System.Windows.Forms.Button
        Me.cmdDeleteSLA = New System.Windows.Forms.Button
        Me.SLASetup_frame = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.cmdCancelSLA = New System.Windows.Forms.Button
        Me.SLA_grid = New LorriLix.MegaDataGridView
        Me.SeverityIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Severity_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HoursDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GetSeverityTimesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtID = New System.Windows.Forms.TextBox
        Me.Time_lbl = New System.Windows.Forms.Label
        Me.Date_lbl = New System.Windows.Forms.Label
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.txtDate = New System.Windows.Forms.TextBox
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.TabbedDocument3 = New TD.SandDock.TabbedDocument
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmbCustomFieldFormChooser = New System.Windows.Forms.ComboBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label20 = New System.Windows.Forms.Label
        Me.lstCustomAvailableValues = New System.Windows.Forms.ListBox
        Me.btnRemoveDropDownValue = New System.Windows.Forms.Button
        Me.btnAddDropDownValue = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmbCustomFieldType = New System.Windows.Forms.ComboBox
        Me.chkCustomFieldEnabled = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtCustomFieldName = New System.Windows.Forms.TextBox
        Me.lstCustomFields = New System.Windows.Forms.ListBox
        Me.CustomerCustomsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabbedDocument4 = New TD.SandDock.TabbedDocument
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ToolStrip8 = New System.Windows.Forms.ToolStrip
        Me.btnAddStatus = New System.Windows.Forms.ToolStripButton
        Me.btnEditStatus = New System.Windows.Forms.ToolStripButton
        Me.btnDeleteStatus = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip7 = New System.Windows.Forms.ToolStrip
        Me.btnAddGroup = New System.Windows.Forms.ToolStripButton
        Me.btnEditGroup = New System.Windows.Forms.ToolStripButton
        Me.btnDeleteGroup = New System.Windows.Forms.ToolStripButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.LstStatus = New System.Windows.Forms.ListBox
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCustomers = New LorriLix.DSCustomers
        Me.Label5 = New System.Windows.Forms.Label
        Me.lstGroups = New System.Windows.Forms.ListBox
        Me.CustGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabbedDocument5 = New TD.SandDock.TabbedDocument
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.GroupBoxAdminOpts = New System.Windows.Forms.GroupBox
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip
        Me.btnNewUserGroup = New System.Windows.Forms.ToolStripButton
        Me.btnEditUserGroup = New System.Windows.Forms.ToolStripButton
        Me.btnDeleteUserGroup = New System.Windows.Forms.ToolStripButton
        Me.lblNumUsers = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnAddUser = New System.Windows.Forms.ToolStripButton
        Me.btnEditUser = New System.Windows.Forms.ToolStripButton
        Me.btnDeleteUser = New System.Windows.Forms.ToolStripButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmbGroups = New System.Windows.Forms.ComboBox
        Me.GroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSUsers = New LorriLix.DSUsers
        Me.UsersGrid = New LorriLix.MegaDataGridView
        Me.First_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Last_Name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Email = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Connected = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabbedDocument6 = New TD.SandDock.TabbedDocument
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.cmdAddProdGroup = New System.Windows.Forms.ToolStripButton
        Me.cmdEditProdGroup = New System.Windows.Forms.ToolStripButton
        Me.cmdDeleteProdGroup = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.cmdAddProdDetail = New System.Windows.Forms.ToolStripButton
        Me.cmdEditProdDetails = New System.Windows.Forms.ToolStripButton
        Me.cmdDeleteProdDetail = New System.Windows.Forms.ToolStripButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbProductGroup = New System.Windows.Forms.ComboBox
        Me.GetProdGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSProducts = New LorriLix.DSProducts
        Me.ProdDetailGrid = New LorriLix.MegaDataGridView
        Me.ProdDetailNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GetProdDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabbedDocument7 = New TD.SandDock.TabbedDocument
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip
        Me.cmdAddIssueGroup = New System.Windows.Forms.ToolStripButton
        Me.cmdEditIssueGroup = New System.Windows.Forms.ToolStripButton
        Me.cmdDeleteIssueGroup = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip
        Me.cmdAddIssue = New System.Windows.Forms.ToolStripButton
        Me.cmdEditIssue = New System.Windows.Forms.ToolStripButton
        Me.cmdDeleteIssue = New System.Windows.Forms.ToolStripButton
        Me.MegaDataGridView3 = New LorriLix.MegaDataGridView
        Me.IssueNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IssuesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsIssues = New LorriLix.DSIssues
        Me.cmbIssueGroups = New System.Windows.Forms.ComboBox
        Me.IssueGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmailTab = New TD.SandDock.TabbedDocument
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtReplyToAddress = New System.Windows.Forms.TextBox
        Me.EmailSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSEmailSettings = New LorriLix.DSEmailSettings
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtPort = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtpassword = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtusername = New System.Windows.Forms.TextBox
        Me.chkUseCredentials = New System.Windows.Forms.CheckBox
        Me.txtSMTPServer = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.chkUseEmail = New System.Windows.Forms.CheckBox
        Me.SandDockManager1 = New TD.SandDock.SandDockManager
        Me.CustomDropDownValuesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustGroupsTableAdapter = New LorriLix.DSCustomersTableAdapters.CustGroupsTableAdapter
        Me.GroupsTableAdapter = New LorriLix.DSUsersTableAdapters.GroupsTableAdapter
        Me.UsersTableAdapter = New LorriLix.DSUsersTableAdapters.UsersTableAdapter
        Me.Get_ProdGroupsTableAdapter = New LorriLix.DSProductsTableAdapters.Get_ProdGroupsTableAdapter
        Me.Get_ProdDetailsTableAdapter = New LorriLix.DSProductsTableAdapters.Get_ProdDetailsTableAdapter
        Me.Get_IssueGroupsTableAdapter = New LorriLix.DSIssuesTableAdapters.Get_IssueGroupsTableAdapter
        Me.Get_IssuesTableAdapter = New LorriLix.DSIssuesTableAdapters.Get_IssuesTableAdapter
        Me.Get_SeveritesTableAdapter = New LorriLix.DSSeverityTableAdapters.Get_SeveritesTableAdapter
        Me.GetSLATimesIDsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetSLATimesTableAdapter = New LorriLix.DSSLAConfigTableAdapters.GetSLATimesTableAdapter
        Me.GetSLATimes_IDsTableAdapter = New LorriLix.DSSLAConfigTableAdapters.GetSLATimes_IDsTableAdapter
        Me.GetSLAsTableAdapter = New LorriLix.DSSLAConfigTableAdapters.GetSLAsTableAdapter
        Me.GetSeverityTimesTableAdapter = New LorriLix.DSSLAConfigTableAdapters.GetSeverityTimesTableAdapter
        Me.StatusTableAdapter = New LorriLix.DSCustomersTableAdapters.StatusTableAdapter
        Me.EmailSettingsTableAdapter = New LorriLix.DSEmailSettingsTableAdapters.EmailSettingsTableAdapter
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        DocumentContainer1 = New TD.SandDock.DocumentContainer
        DocumentContainer1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabbedDocument1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Details_frame.SuspendLayout()
        CType(Me.SLATimes_Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSLATimesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSLAConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSeveritesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSeverity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Main_frame.SuspendLayout()
        Me.TabbedDocument2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SLA_Summary.SuspendLayout()
        CType(Me.SLAGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSLAsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SLASetup_frame.SuspendLayout()
        CType(Me.SLA_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSeverityTimesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabbedDocument3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.CustomerCustomsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabbedDocument4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.ToolStrip8.SuspendLayout()
        Me.ToolStrip7.SuspendLayout()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabbedDocument5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBoxAdminOpts.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabbedDocument6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.GetProdGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdDetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetProdDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabbedDocument7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.ToolStrip5.SuspendLayout()
        CType(Me.MegaDataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IssuesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsIssues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IssueGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EmailTab.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.EmailSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSEmailSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomDropDownValuesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSLATimesIDsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DocumentContainer1
        '
        DocumentContainer1.Controls.Add(Me.Panel7)
        DocumentContainer1.Controls.Add(Me.TabbedDocument1)
        DocumentContainer1.Controls.Add(Me.TabbedDocument2)
        DocumentContainer1.Controls.Add(Me.TabbedDocument3)
        DocumentContainer1.Controls.Add(Me.TabbedDocument4)
        DocumentContainer1.Controls.Add(Me.TabbedDocument5)
        DocumentContainer1.Controls.Add(Me.TabbedDocument6)
        DocumentContainer1.Controls.Add(Me.TabbedDocument7)
        DocumentContainer1.Controls.Add(Me.EmailTab)
        DocumentContainer1.LayoutSystem = New TD.SandDock.SplitLayoutSystem(250, 400, System.Windows.Forms.Orientation.Horizontal, New TD.SandDock.LayoutSystemBase() {New TD.SandDock.DocumentLayoutSystem(827, 594, New TD.SandDock.DockControl() {Me.TabbedDocument1, Me.TabbedDocument2, Me.TabbedDocument3, Me.TabbedDocument4, Me.TabbedDocument5, Me.TabbedDocument6, Me.TabbedDocument7, Me.EmailTab}, Me.EmailTab)})
        DocumentContainer1.Location = New System.Drawing.Point(0, 0)
        DocumentContainer1.Manager = Me.SandDockManager1
        DocumentContainer1.Name = "DocumentContainer1"
        DocumentContainer1.Size = New System.Drawing.Size(829, 596)
        DocumentContainer1.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me.cmdOK)
        Me.Panel7.Controls.Add(Me.cmdExit)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(1, 534)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(827, 61)
        Me.Panel7.TabIndex = 5
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdOK.Location = New System.Drawing.Point(582, 26)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(107, 23)
        Me.cmdOK.TabIndex = 22
        Me.cmdOK.Text = "&OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdExit.Location = New System.Drawing.Point(706, 26)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(110, 23)
        Me.cmdExit.TabIndex = 23
        Me.cmdExit.Text = "&Cancel"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'TabbedDocument1
        '
        Me.TabbedDocument1.AllowClose = False
        Me.TabbedDocument1.AllowDockCenter = False
        Me.TabbedDocument1.BackColor = System.Drawing.Color.White
        Me.TabbedDocument1.Controls.Add(Me.Panel1)
        Me.TabbedDocument1.FloatingSize = New System.Drawing.Size(550, 200)
        Me.TabbedDocument1.Guid = New System.Guid("fb995b62-7300-4b22-8bae-a61044c7b671")
        Me.TabbedDocument1.Location = New System.Drawing.Point(1, 21)
        Me.TabbedDocument1.Name = "TabbedDocument1"
        Me.TabbedDocument1.Size = New System.Drawing.Size(827, 574)
        Me.TabbedDocument1.TabIndex = 0
        Me.TabbedDocument1.Text = "Severities Setup"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.Controls.Add(Me.Details_frame)
        Me.Panel1.Controls.Add(Me.Main_frame)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(827, 574)
        Me.Panel1.TabIndex = 0
        '
        'Details_frame
        '
        Me.Details_frame.Controls.Add(Me.Label4)
        Me.Details_frame.Controls.Add(Me.SLATimes_Grid)
        Me.Details_frame.Controls.Add(Me.PictureBox1)
        Me.Details_frame.Controls.Add(Me.Notes_txt)
        Me.Details_frame.Controls.Add(Me.Label6)
        Me.Details_frame.Controls.Add(Me.Colour_ID_txt)
        Me.Details_frame.Controls.Add(Me.Label3)
        Me.Details_frame.Controls.Add(Me.SeverityDesc_txt)
        Me.Details_frame.Controls.Add(Me.Label2)
        Me.Details_frame.Controls.Add(Me.SeverityID_txt)
        Me.Details_frame.Controls.Add(Me.Label1)
        Me.Details_frame.Controls.Add(Me.GroupBox2)
        Me.Details_frame.Controls.Add(Me.Update_cmd)
        Me.Details_frame.Controls.Add(Me.Cancel_cmd)
        Me.Details_frame.Location = New System.Drawing.Point(3, 5)
        Me.Details_frame.Name = "Details_frame"
        Me.Details_frame.Size = New System.Drawing.Size(813, 484)
        Me.Details_frame.TabIndex = 6
        Me.Details_frame.TabStop = False
        Me.Details_frame.Text = "Severity Details:"
        Me.Details_frame.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(555, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(174, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Click in 'Hours' column to edit hours"
        '
        'SLATimes_Grid
        '
        Me.SLATimes_Grid.AllowUserToAddRows = False
        Me.SLATimes_Grid.AllowUserToDeleteRows = False
        Me.SLATimes_Grid.AllowUserToOrderColumns = True
        Me.SLATimes_Grid.AllowUserToResizeRows = False
        Me.SLATimes_Grid.AutoGenerateColumns = False
        Me.SLATimes_Grid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SLATimes_Grid.BackgroundColor = System.Drawing.Color.White
        Me.SLATimes_Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SLATimes_Grid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SLATimes_Grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SLATimes_Grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SLATimes_Grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SLAIDDataGridViewTextBoxColumn, Me.SLANameDataGridViewTextBoxColumn, Me.HoursDataGridViewTextBoxColumn})
        Me.SLATimes_Grid.DataSource = Me.GetSLATimesBindingSource
        Me.SLATimes_Grid.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.SLATimes_Grid.Location = New System.Drawing.Point(549, 38)
        Me.SLATimes_Grid.MultiSelect = False
        Me.SLATimes_Grid.Name = "SLATimes_Grid"
        Me.SLATimes_Grid.ReadOnly = True
        Me.SLATimes_Grid.RowHeadersVisible = False
        Me.SLATimes_Grid.RowTemplate.Height = 18
        Me.SLATimes_Grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.SLATimes_Grid.Size = New System.Drawing.Size(237, 221)
        Me.SLATimes_Grid.TabIndex = 20
        '
        'SLAIDDataGridViewTextBoxColumn
        '
        Me.SLAIDDataGridViewTextBoxColumn.DataPropertyName = "SLA_ID"
        Me.SLAIDDataGridViewTextBoxColumn.FillWeight = 70.0!
        Me.SLAIDDataGridViewTextBoxColumn.HeaderText = "SLA_ID"
        Me.SLAIDDataGridViewTextBoxColumn.Name = "SLAIDDataGridViewTextBoxColumn"
        Me.SLAIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SLANameDataGridViewTextBoxColumn
        '
        Me.SLANameDataGridViewTextBoxColumn.DataPropertyName = "SLA_Name"
        Me.SLANameDataGridViewTextBoxColumn.FillWeight = 104.3147!
        Me.SLANameDataGridViewTextBoxColumn.HeaderText = "SLA_Name"
        Me.SLANameDataGridViewTextBoxColumn.Name = "SLANameDataGridViewTextBoxColumn"
        Me.SLANameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HoursDataGridViewTextBoxColumn
        '
        Me.HoursDataGridViewTextBoxColumn.DataPropertyName = "Hours"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = "0"
        Me.HoursDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.HoursDataGridViewTextBoxColumn.FillWeight = 62.58883!
        Me.HoursDataGridViewTextBoxColumn.HeaderText = "Hours"
        Me.HoursDataGridViewTextBoxColumn.MaxInputLength = 3
        Me.HoursDataGridViewTextBoxColumn.Name = "HoursDataGridViewTextBoxColumn"
        Me.HoursDataGridViewTextBoxColumn.ReadOnly = False
        '
        'GetSLATimesBindingSource
        '
        Me.GetSLATimesBindingSource.DataMember = "GetSLATimes"
        Me.GetSLATimesBindingSource.DataSource = Me.DSSLAConfig
        '
        'DSSLAConfig
        '
        Me.DSSLAConfig.DataSetName = "DSSLAConfig"
        Me.DSSLAConfig.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(412, 114)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(62, 54)
        Me.PictureBox1.TabIndex = 19
        Me.PictureBox1.TabStop = False
        '
        'Notes_txt
        '
        Me.Notes_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetSeveritesBindingSource, "Notes", True))
        Me.Notes_txt.Location = New System.Drawing.Point(274, 189)
        Me.Notes_txt.Multiline = True
        Me.Notes_txt.Name = "Notes_txt"
        Me.Notes_txt.Size = New System.Drawing.Size(200, 69)
        Me.Notes_txt.TabIndex = 18
        '
        'GetSeveritesBindingSource
        '
        Me.GetSeveritesBindingSource.DataMember = "Get_Severites"
        Me.GetSeveritesBindingSource.DataSource = Me.DSSeverity
        '
        'DSSeverity
        '
        Me.DSSeverity.DataSetName = "DSSeverity"
        Me.DSSeverity.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(128, 189)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Notes:"
        '
        'Colour_ID_txt
        '
        Me.Colour_ID_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetSeveritesBindingSource, "ColourID", True))
        Me.Colour_ID_txt.Enabled = False
        Me.Colour_ID_txt.Location = New System.Drawing.Point(274, 114)
        Me.Colour_ID_txt.Name = "Colour_ID_txt"
        Me.Colour_ID_txt.Size = New System.Drawing.Size(100, 20)
        Me.Colour_ID_txt.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(128, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Colour ID:"
        '
        'SeverityDesc_txt
        '
        Me.SeverityDesc_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetSeveritesBindingSource, "Severity_Name", True))
        Me.SeverityDesc_txt.Location = New System.Drawing.Point(274, 70)
        Me.SeverityDesc_txt.Name = "SeverityDesc_txt"
        Me.SeverityDesc_txt.Size = New System.Drawing.Size(200, 20)
        Me.SeverityDesc_txt.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(128, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Severity Description:"
        '
        'SeverityID_txt
        '
        Me.SeverityID_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetSeveritesBindingSource, "Severity_ID", True))
        Me.SeverityID_txt.Enabled = False
        Me.SeverityID_txt.Location = New System.Drawing.Point(274, 36)
        Me.SeverityID_txt.Name = "SeverityID_txt"
        Me.SeverityID_txt.Size = New System.Drawing.Size(100, 20)
        Me.SeverityID_txt.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(128, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Serverity ID:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Purple_cmd)
        Me.GroupBox2.Controls.Add(Me.LightGreen_cmd)
        Me.GroupBox2.Controls.Add(Me.Orange_cmd)
        Me.GroupBox2.Controls.Add(Me.Yellow_cmd)
        Me.GroupBox2.Controls.Add(Me.Blue_cmd)
        Me.GroupBox2.Controls.Add(Me.Plumb_cmd)
        Me.GroupBox2.Controls.Add(Me.Red_cmd)
        Me.GroupBox2.Controls.Add(Me.Green_cmd)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(96, 296)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Change Colour:"
        '
        'Purple_cmd
        '
        Me.Purple_cmd.Location = New System.Drawing.Point(6, 257)
        Me.Purple_cmd.Name = "Purple_cmd"
        Me.Purple_cmd.Size = New System.Drawing.Size(84, 28)
        Me.Purple_cmd.TabIndex = 7
        Me.Purple_cmd.UseVisualStyleBackColor = True
        '
        'LightGreen_cmd
        '
        Me.LightGreen_cmd.Location = New System.Drawing.Point(6, 223)
        Me.LightGreen_cmd.Name = "LightGreen_cmd"
        Me.LightGreen_cmd.Size = New System.Drawing.Size(84, 28)
        Me.LightGreen_cmd.TabIndex = 6
        Me.LightGreen_cmd.UseVisualStyleBackColor = True
        '
        'Orange_cmd
        '
        Me.Orange_cmd.Location = New System.Drawing.Point(6, 189)
        Me.Orange_cmd.Name = "Orange_cmd"
        Me.Orange_cmd.Size = New System.Drawing.Size(84, 28)
        Me.Orange_cmd.TabIndex = 5
        Me.Orange_cmd.UseVisualStyleBackColor = True
        '
        'Yellow_cmd
        '
        Me.Yellow_cmd.Location = New System.Drawing.Point(6, 155)
        Me.Yellow_cmd.Name = "Yellow_cmd"
        Me.Yellow_cmd.Size = New System.Drawing.Size(84, 28)
        Me.Yellow_cmd.TabIndex = 4
        Me.Yellow_cmd.UseVisualStyleBackColor = True
        '
        'Blue_cmd
        '
        Me.Blue_cmd.Location = New System.Drawing.Point(6, 53)
        Me.Blue_cmd.Name = "Blue_cmd"
        Me.Blue_cmd.Size = New System.Drawing.Size(84, 28)
        Me.Blue_cmd.TabIndex = 3
        Me.Blue_cmd.UseVisualStyleBackColor = True
        '
        'Plumb_cmd
        '
        Me.Plumb_cmd.Location = New System.Drawing.Point(6, 121)
        Me.Plumb_cmd.Name = "Plumb_cmd"
        Me.Plumb_cmd.Size = New System.Drawing.Size(84, 28)
        Me.Plumb_cmd.TabIndex = 2
        Me.Plumb_cmd.UseVisualStyleBackColor = True
        '
        'Red_cmd
        '
        Me.Red_cmd.Location = New System.Drawing.Point(6, 19)
        Me.Red_cmd.Name = "Red_cmd"
        Me.Red_cmd.Size = New System.Drawing.Size(84, 28)
        Me.Red_cmd.TabIndex = 1
        Me.Red_cmd.UseVisualStyleBackColor = True
        '
        'Green_cmd
        '
        Me.Green_cmd.Location = New System.Drawing.Point(6, 87)
        Me.Green_cmd.Name = "Green_cmd"
        Me.Green_cmd.Size = New System.Drawing.Size(84, 28)
        Me.Green_cmd.TabIndex = 0
        Me.Green_cmd.UseVisualStyleBackColor = True
        '
        'Update_cmd
        '
        Me.Update_cmd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Update_cmd.Location = New System.Drawing.Point(629, 430)
        Me.Update_cmd.Name = "Update_cmd"
        Me.Update_cmd.Size = New System.Drawing.Size(75, 23)
        Me.Update_cmd.TabIndex = 4
        Me.Update_cmd.Text = "&Update"
        Me.Update_cmd.UseVisualStyleBackColor = False
        '
        'Cancel_cmd
        '
        Me.Cancel_cmd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Cancel_cmd.Location = New System.Drawing.Point(720, 430)
        Me.Cancel_cmd.Name = "Cancel_cmd"
        Me.Cancel_cmd.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_cmd.TabIndex = 5
        Me.Cancel_cmd.Text = "Cancel"
        Me.Cancel_cmd.UseVisualStyleBackColor = False
        '
        'Main_frame
        '
        Me.Main_frame.Controls.Add(Me.Edit_cmd)
        Me.Main_frame.Controls.Add(Me.Add_cmd)
        Me.Main_frame.Controls.Add(Me.Delete_cmd)
        Me.Main_frame.Controls.Add(Me.ListView1)
        Me.Main_frame.Location = New System.Drawing.Point(3, 3)
        Me.Main_frame.Name = "Main_frame"
        Me.Main_frame.Size = New System.Drawing.Size(813, 484)
        Me.Main_frame.TabIndex = 5
        Me.Main_frame.TabStop = False
        Me.Main_frame.Text = "Severities:"
        '
        'Edit_cmd
        '
        Me.Edit_cmd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Edit_cmd.Location = New System.Drawing.Point(629, 445)
        Me.Edit_cmd.Name = "Edit_cmd"
        Me.Edit_cmd.Size = New System.Drawing.Size(75, 23)
        Me.Edit_cmd.TabIndex = 3
        Me.Edit_cmd.Text = "&Edit"
        Me.Edit_cmd.UseVisualStyleBackColor = False
        '
        'Add_cmd
        '
        Me.Add_cmd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Add_cmd.Location = New System.Drawing.Point(548, 445)
        Me.Add_cmd.Name = "Add_cmd"
        Me.Add_cmd.Size = New System.Drawing.Size(75, 23)
        Me.Add_cmd.TabIndex = 1
        Me.Add_cmd.Text = "&Add"
        Me.Add_cmd.UseVisualStyleBackColor = False
        '
        'Delete_cmd
        '
        Me.Delete_cmd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Delete_cmd.Enabled = False
        Me.Delete_cmd.Location = New System.Drawing.Point(711, 445)
        Me.Delete_cmd.Name = "Delete_cmd"
        Me.Delete_cmd.Size = New System.Drawing.Size(75, 23)
        Me.Delete_cmd.TabIndex = 2
        Me.Delete_cmd.Text = "&Delete"
        Me.Delete_cmd.UseVisualStyleBackColor = False
        '
        'ListView1
        '
        Me.ListView1.FullRowSelect = True
        Me.ListView1.LabelWrap = False
        Me.ListView1.Location = New System.Drawing.Point(18, 19)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(768, 407)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'TabbedDocument2
        '
        Me.TabbedDocument2.AllowClose = False
        Me.TabbedDocument2.AllowDockCenter = False
        Me.TabbedDocument2.BackColor = System.Drawing.Color.White
        Me.TabbedDocument2.Controls.Add(Me.Panel2)
        Me.TabbedDocument2.FloatingSize = New System.Drawing.Size(550, 400)
        Me.TabbedDocument2.Guid = New System.Guid("4f351cac-998b-4808-8c2f-0fb94e928051")
        Me.TabbedDocument2.Location = New System.Drawing.Point(1, 21)
        Me.TabbedDocument2.Name = "TabbedDocument2"
        Me.TabbedDocument2.Size = New System.Drawing.Size(827, 574)
        Me.TabbedDocument2.TabIndex = 1
        Me.TabbedDocument2.Text = "SLA Setup"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel2.Controls.Add(Me.SLA_Summary)
        Me.Panel2.Controls.Add(Me.SLASetup_frame)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(827, 574)
        Me.Panel2.TabIndex = 1
        '
        'SLA_Summary
        '
        Me.SLA_Summary.Controls.Add(Me.SLAGrid)
        Me.SLA_Summary.Controls.Add(Me.cmdEditSLA)
        Me.SLA_Summary.Controls.Add(Me.cmdAddSla)
        Me.SLA_Summary.Controls.Add(Me.cmdDeleteSLA)
        Me.SLA_Summary.Location = New System.Drawing.Point(3, 3)
        Me.SLA_Summary.Name = "SLA_Summary"
        Me.SLA_Summary.Size = New System.Drawing.Size(813, 484)
        Me.SLA_Summary.TabIndex = 77
        Me.SLA_Summary.TabStop = False
        Me.SLA_Summary.Text = "SLA Summary"
        '
        'SLAGrid
        '
        Me.SLAGrid.AllowUserToAddRows = False
        Me.SLAGrid.AllowUserToDeleteRows = False
        Me.SLAGrid.AllowUserToOrderColumns = True
        Me.SLAGrid.AllowUserToResizeRows = False
        Me.SLAGrid.AutoGenerateColumns = False
        Me.SLAGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SLAGrid.BackgroundColor = System.Drawing.Color.White
        Me.SLAGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SLAGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SLAGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SLAGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SLAGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SLAIDDataGridViewTextBoxColumn1, Me.SLANameDataGridViewTextBoxColumn1, Me.Description})
        Me.SLAGrid.DataSource = Me.GetSLAsBindingSource
        Me.SLAGrid.Location = New System.Drawing.Point(11, 19)
        Me.SLAGrid.MultiSelect = False
        Me.SLAGrid.Name = "SLAGrid"
        Me.SLAGrid.ReadOnly = True
        Me.SLAGrid.RowHeadersVisible = False
        Me.SLAGrid.RowTemplate.Height = 18
        Me.SLAGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SLAGrid.Size = New System.Drawing.Size(785, 409)
        Me.SLAGrid.TabIndex = 81
        '
        'SLAIDDataGridViewTextBoxColumn1
        '
        Me.SLAIDDataGridViewTextBoxColumn1.DataPropertyName = "SLA_ID"
        Me.SLAIDDataGridViewTextBoxColumn1.FillWeight = 20.0!
        Me.SLAIDDataGridViewTextBoxColumn1.HeaderText = "SLA_ID"
        Me.SLAIDDataGridViewTextBoxColumn1.Name = "SLAIDDataGridViewTextBoxColumn1"
        Me.SLAIDDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'SLANameDataGridViewTextBoxColumn1
        '
        Me.SLANameDataGridViewTextBoxColumn1.DataPropertyName = "SLA_Name"
        Me.SLANameDataGridViewTextBoxColumn1.FillWeight = 40.0!
        Me.SLANameDataGridViewTextBoxColumn1.HeaderText = "SLA_Name"
        Me.SLANameDataGridViewTextBoxColumn1.Name = "SLANameDataGridViewTextBoxColumn1"
        Me.SLANameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Description
        '
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        '
        'GetSLAsBindingSource
        '
        Me.GetSLAsBindingSource.DataMember = "GetSLAs"
        Me.GetSLAsBindingSource.DataSource = Me.DSSLAConfig
        '
        'cmdEditSLA
        '
        Me.cmdEditSLA.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdEditSLA.Location = New System.Drawing.Point(640, 455)
        Me.cmdEditSLA.Name = "cmdEditSLA"
        Me.cmdEditSLA.Size = New System.Drawing.Size(75, 23)
        Me.cmdEditSLA.TabIndex = 80
        Me.cmdEditSLA.Text = "&Edit"
        Me.cmdEditSLA.UseVisualStyleBackColor = False
        '
        'cmdAddSla
        '
        Me.cmdAddSla.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdAddSla.Location = New System.Drawing.Point(559, 455)
        Me.cmdAddSla.Name = "cmdAddSla"
        Me.cmdAddSla.Size = New System.Drawing.Size(75, 23)
        Me.cmdAddSla.TabIndex = 78
        Me.cmdAddSla.Text = "&Add"
        Me.cmdAddSla.UseVisualStyleBackColor = False
        '
        'cmdDeleteSLA
        '
        Me.cmdDeleteSLA.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdDeleteSLA.Enabled = False
        Me.cmdDeleteSLA.Location = New System.Drawing.Point(721, 455)
        Me.cmdDeleteSLA.Name = "cmdDeleteSLA"
        Me.cmdDeleteSLA.Size = New System.Drawing.Size(75, 23)
        Me.cmdDeleteSLA.TabIndex = 79
        Me.cmdDeleteSLA.Text = "&Delete"
        Me.cmdDeleteSLA.UseVisualStyleBackColor = False
        '
        'SLASetup_frame
        '
        Me.SLASetup_frame.Controls.Add(Me.Label8)
        Me.SLASetup_frame.Controls.Add(Me.cmdUpdate)
        Me.SLASetup_frame.Controls.Add(Me.cmdCancelSLA)
        Me.SLASetup_frame.Controls.Add(Me.SLA_grid)
        Me.SLASetup_frame.Controls.Add(Me.Label14)
        Me.SLASetup_frame.Controls.Add(Me.Label12)
        Me.SLASetup_frame.Controls.Add(Me.Label13)
        Me.SLASetup_frame.Controls.Add(Me.txtName)
        Me.SLASetup_frame.Controls.Add(Me.txtID)
        Me.SLASetup_frame.Controls.Add(Me.Time_lbl)
        Me.SLASetup_frame.Controls.Add(Me.Date_lbl)
        Me.SLASetup_frame.Controls.Add(Me.txtTime)
        Me.SLASetup_frame.Controls.Add(Me.txtDate)
        Me.SLASetup_frame.Controls.Add(Me.txtDescription)
        Me.SLASetup_frame.Location = New System.Drawing.Point(8, 3)
        Me.SLASetup_frame.Name = "SLASetup_frame"
        Me.SLASetup_frame.Size = New System.Drawing.Size(808, 481)
        Me.SLASetup_frame.TabIndex = 6
        Me.SLASetup_frame.TabStop = False
        Me.SLASetup_frame.Text = "SLA Setup"
        Me.SLASetup_frame.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(562, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(174, 13)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "Click in 'Hours' column to edit hours"
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdUpdate.Location = New System.Drawing.Point(565, 433)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(105, 25)
        Me.cmdUpdate.TabIndex = 77
        Me.cmdUpdate.Text = "Update"
        Me.cmdUpdate.UseVisualStyleBackColor = False
        '
        'cmdCancelSLA
        '
        Me.cmdCancelSLA.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCancelSLA.Location = New System.Drawing.Point(686, 433)
        Me.cmdCancelSLA.Name = "cmdCancelSLA"
        Me.cmdCancelSLA.Size = New System.Drawing.Size(105, 23)
        Me.cmdCancelSLA.TabIndex = 76
        Me.cmdCancelSLA.Text = "&Cancel"
        Me.cmdCancelSLA.UseVisualStyleBackColor = False
        '
        'SLA_grid
        '
        Me.SLA_grid.AllowUserToAddRows = False
        Me.SLA_grid.AllowUserToDeleteRows = False
        Me.SLA_grid.AllowUserToOrderColumns = True
        Me.SLA_grid.AllowUserToResizeRows = False
        Me.SLA_grid.AutoGenerateColumns = False
        Me.SLA_grid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SLA_grid.BackgroundColor = System.Drawing.Color.White
        Me.SLA_grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SLA_grid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SLA_grid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.SLA_grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SLA_grid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SeverityIDDataGridViewTextBoxColumn, Me.Severity_Name, Me.HoursDataGridViewTextBoxColumn1})
        Me.SLA_grid.DataSource = Me.GetSeverityTimesBindingSource
        Me.SLA_grid.Location = New System.Drawing.Point(450, 31)
        Me.SLA_grid.MultiSelect = False
        Me.SLA_grid.Name = "SLA_grid"
        Me.SLA_grid.ReadOnly = True
        Me.SLA_grid.RowHeadersVisible = False
        Me.SLA_grid.RowTemplate.Height = 18
        Me.SLA_grid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.SLA_grid.Size = New System.Drawing.Size(341, 346)
        Me.SLA_grid.TabIndex = 75
        '
        'SeverityIDDataGridViewTextBoxColumn
        '
        Me.SeverityIDDataGridViewTextBoxColumn.DataPropertyName = "SeverityID"
        Me.SeverityIDDataGridViewTextBoxColumn.HeaderText = "SeverityID"
        Me.SeverityIDDataGridViewTextBoxColumn.Name = "SeverityIDDataGridViewTextBoxColumn"
        Me.SeverityIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Severity_Name
        '
        Me.Severity_Name.DataPropertyName = "Severity_Name"
        Me.Severity_Name.HeaderText = "Severity_Name"
        Me.Severity_Name.Name = "Severity_Name"
        Me.Severity_Name.ReadOnly = True
        '
        'HoursDataGridViewTextBoxColumn1
        '
        Me.HoursDataGridViewTextBoxColumn1.DataPropertyName = "Hours"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.HoursDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.HoursDataGridViewTextBoxColumn1.HeaderText = "Hours"
        Me.HoursDataGridViewTextBoxColumn1.Name = "HoursDataGridViewTextBoxColumn1"
        Me.HoursDataGridViewTextBoxColumn1.ReadOnly = False
        '
        'GetSeverityTimesBindingSource
        '
        Me.GetSeverityTimesBindingSource.DataMember = "GetSeverityTimes"
        Me.GetSeverityTimesBindingSource.DataSource = Me.DSSLAConfig
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(21, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 13)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "Description:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(252, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 13)
        Me.Label12.TabIndex = 73
        Me.Label12.Text = "SLA Name:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(24, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 13)
        Me.Label13.TabIndex = 72
        Me.Label13.Text = "SLA ID:"
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetSLAsBindingSource, "SLA_Name", True))
        Me.txtName.Location = New System.Drawing.Point(319, 69)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(115, 20)
        Me.txtName.TabIndex = 71
        '
        'txtID
        '
        Me.txtID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetSLAsBindingSource, "SLA_ID", True))
        Me.txtID.Enabled = False
        Me.txtID.Location = New System.Drawing.Point(106, 69)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(115, 20)
        Me.txtID.TabIndex = 70
        '
        'Time_lbl
        '
        Me.Time_lbl.AutoSize = True
        Me.Time_lbl.Location = New System.Drawing.Point(280, 39)
        Me.Time_lbl.Name = "Time_lbl"
        Me.Time_lbl.Size = New System.Drawing.Size(33, 13)
        Me.Time_lbl.TabIndex = 69
        Me.Time_lbl.Text = "Time:"
        '
        'Date_lbl
        '
        Me.Date_lbl.AutoSize = True
        Me.Date_lbl.Location = New System.Drawing.Point(24, 39)
        Me.Date_lbl.Name = "Date_lbl"
        Me.Date_lbl.Size = New System.Drawing.Size(33, 13)
        Me.Date_lbl.TabIndex = 68
        Me.Date_lbl.Text = "Date:"
        '
        'txtTime
        '
        Me.txtTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetSLAsBindingSource, "Time", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "t"))
        Me.txtTime.Enabled = False
        Me.txtTime.Location = New System.Drawing.Point(319, 34)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(115, 20)
        Me.txtTime.TabIndex = 67
        '
        'txtDate
        '
        Me.txtDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetSLAsBindingSource, "Date", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.txtDate.Enabled = False
        Me.txtDate.Location = New System.Drawing.Point(106, 31)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(115, 20)
        Me.txtDate.TabIndex = 66
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetSLAsBindingSource, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(24, 140)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(476, 237)
        Me.txtDescription.TabIndex = 65
        '
        'TabbedDocument3
        '
        Me.TabbedDocument3.AllowClose = False
        Me.TabbedDocument3.AllowDockCenter = False
        Me.TabbedDocument3.BackColor = System.Drawing.Color.White
        Me.TabbedDocument3.Controls.Add(Me.Panel3)
        Me.TabbedDocument3.FloatingSize = New System.Drawing.Size(550, 400)
        Me.TabbedDocument3.Guid = New System.Guid("1f05efa0-82d8-4e37-aa87-21481b27ffc1")
        Me.TabbedDocument3.Location = New System.Drawing.Point(1, 21)
        Me.TabbedDocument3.Name = "TabbedDocument3"
        Me.TabbedDocument3.Size = New System.Drawing.Size(827, 574)
        Me.TabbedDocument3.TabIndex = 2
        Me.TabbedDocument3.Text = "Custom Fields"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(827, 574)
        Me.Panel3.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.cmbCustomFieldFormChooser)
        Me.GroupBox1.Controls.Add(Me.Panel6)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.cmbCustomFieldType)
        Me.GroupBox1.Controls.Add(Me.chkCustomFieldEnabled)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtCustomFieldName)
        Me.GroupBox1.Controls.Add(Me.lstCustomFields)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(813, 487)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(17, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(107, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Edit custom fields for:"
        '
        'cmbCustomFieldFormChooser
        '
        Me.cmbCustomFieldFormChooser.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCustomFieldFormChooser.FormattingEnabled = True
        Me.cmbCustomFieldFormChooser.Location = New System.Drawing.Point(130, 19)
        Me.cmbCustomFieldFormChooser.Name = "cmbCustomFieldFormChooser"
        Me.cmbCustomFieldFormChooser.Size = New System.Drawing.Size(193, 21)
        Me.cmbCustomFieldFormChooser.TabIndex = 19
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Controls.Add(Me.lstCustomAvailableValues)
        Me.Panel6.Controls.Add(Me.btnRemoveDropDownValue)
        Me.Panel6.Controls.Add(Me.btnAddDropDownValue)
        Me.Panel6.Enabled = False
        Me.Panel6.Location = New System.Drawing.Point(199, 174)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(248, 169)
        Me.Panel6.TabIndex = 18
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(93, 13)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "Dropdown values:"
        '
        'lstCustomAvailableValues
        '
        Me.lstCustomAvailableValues.FormattingEnabled = True
        Me.lstCustomAvailableValues.Location = New System.Drawing.Point(3, 18)
        Me.lstCustomAvailableValues.Name = "lstCustomAvailableValues"
        Me.lstCustomAvailableValues.Size = New System.Drawing.Size(235, 95)
        Me.lstCustomAvailableValues.TabIndex = 13
        '
        'btnRemoveDropDownValue
        '
        Me.btnRemoveDropDownValue.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRemoveDropDownValue.Location = New System.Drawing.Point(163, 119)
        Me.btnRemoveDropDownValue.Name = "btnRemoveDropDownValue"
        Me.btnRemoveDropDownValue.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoveDropDownValue.TabIndex = 15
        Me.btnRemoveDropDownValue.Text = "Remove"
        Me.btnRemoveDropDownValue.UseVisualStyleBackColor = False
        '
        'btnAddDropDownValue
        '
        Me.btnAddDropDownValue.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnAddDropDownValue.Location = New System.Drawing.Point(82, 119)
        Me.btnAddDropDownValue.Name = "btnAddDropDownValue"
        Me.btnAddDropDownValue.Size = New System.Drawing.Size(75, 23)
        Me.btnAddDropDownValue.TabIndex = 16
        Me.btnAddDropDownValue.Text = "Add"
        Me.btnAddDropDownValue.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(193, 147)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 13)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Field type"
        '
        'cmbCustomFieldType
        '
        Me.cmbCustomFieldType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCustomFieldType.FormattingEnabled = True
        Me.cmbCustomFieldType.Location = New System.Drawing.Point(254, 147)
        Me.cmbCustomFieldType.Name = "cmbCustomFieldType"
        Me.cmbCustomFieldType.Size = New System.Drawing.Size(180, 21)
        Me.cmbCustomFieldType.TabIndex = 11
        '
        'chkCustomFieldEnabled
        '
        Me.chkCustomFieldEnabled.AutoSize = True
        Me.chkCustomFieldEnabled.Location = New System.Drawing.Point(254, 96)
        Me.chkCustomFieldEnabled.Name = "chkCustomFieldEnabled"
        Me.chkCustomFieldEnabled.Size = New System.Drawing.Size(89, 17)
        Me.chkCustomFieldEnabled.TabIndex = 10
        Me.chkCustomFieldEnabled.Text = "Field enabled"
        Me.chkCustomFieldEnabled.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(213, 119)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 9
        Me.Label18.Text = "Name"
        '
        'txtCustomFieldName
        '
        Me.txtCustomFieldName.Location = New System.Drawing.Point(254, 119)
        Me.txtCustomFieldName.MaxLength = 25
        Me.txtCustomFieldName.Name = "txtCustomFieldName"
        Me.txtCustomFieldName.Size = New System.Drawing.Size(180, 20)
        Me.txtCustomFieldName.TabIndex = 8
        '
        'lstCustomFields
        '
        Me.lstCustomFields.DataSource = Me.CustomerCustomsBindingSource
        Me.lstCustomFields.FormattingEnabled = True
        Me.lstCustomFields.Location = New System.Drawing.Point(25, 92)
        Me.lstCustomFields.Name = "lstCustomFields"
        Me.lstCustomFields.Size = New System.Drawing.Size(161, 251)
        Me.lstCustomFields.TabIndex = 4
        '
        'TabbedDocument4
        '
        Me.TabbedDocument4.AllowClose = False
        Me.TabbedDocument4.AllowDockCenter = False
        Me.TabbedDocument4.BackColor = System.Drawing.Color.White
        Me.TabbedDocument4.Controls.Add(Me.Panel4)
        Me.TabbedDocument4.FloatingSize = New System.Drawing.Size(550, 400)
        Me.TabbedDocument4.Guid = New System.Guid("51fd2bc4-fb25-41fe-8ccc-950622d3f563")
        Me.TabbedDocument4.Location = New System.Drawing.Point(1, 21)
        Me.TabbedDocument4.Name = "TabbedDocument4"
        Me.TabbedDocument4.Size = New System.Drawing.Size(827, 574)
        Me.TabbedDocument4.TabIndex = 3
        Me.TabbedDocument4.Text = "Combo Boxes"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel4.Controls.Add(Me.GroupBox5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(827, 574)
        Me.Panel4.TabIndex = 2
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ToolStrip8)
        Me.GroupBox5.Controls.Add(Me.ToolStrip7)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.LstStatus)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.lstGroups)
        Me.GroupBox5.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(811, 487)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'ToolStrip8
        '
        Me.ToolStrip8.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddStatus, Me.btnEditStatus, Me.btnDeleteStatus})
        Me.ToolStrip8.Location = New System.Drawing.Point(286, 216)
        Me.ToolStrip8.Name = "ToolStrip8"
        Me.ToolStrip8.Size = New System.Drawing.Size(101, 25)
        Me.ToolStrip8.TabIndex = 28
        Me.ToolStrip8.Text = "ToolStrip8"
        '
        'btnAddStatus
        '
        Me.btnAddStatus.Image = CType(resources.GetObject("btnAddStatus.Image"), System.Drawing.Image)
        Me.btnAddStatus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddStatus.Name = "btnAddStatus"
        Me.btnAddStatus.Size = New System.Drawing.Size(46, 22)
        Me.btnAddStatus.Text = "Add"
        '
        'btnEditStatus
        '
        Me.btnEditStatus.Image = CType(resources.GetObject("btnEditStatus.Image"), System.Drawing.Image)
        Me.btnEditStatus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditStatus.Name = "btnEditStatus"
        Me.btnEditStatus.Size = New System.Drawing.Size(45, 22)
        Me.btnEditStatus.Text = "Edit"
        '
        'btnDeleteStatus
        '
        Me.btnDeleteStatus.Image = CType(resources.GetObject("btnDeleteStatus.Image"), System.Drawing.Image)
        Me.btnDeleteStatus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteStatus.Name = "btnDeleteStatus"
        Me.btnDeleteStatus.Size = New System.Drawing.Size(58, 22)
        Me.btnDeleteStatus.Text = "Delete"
        Me.btnDeleteStatus.Visible = False
        '
        'ToolStrip7
        '
        Me.ToolStrip7.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddGroup, Me.btnEditGroup, Me.btnDeleteGroup})
        Me.ToolStrip7.Location = New System.Drawing.Point(22, 216)
        Me.ToolStrip7.Name = "ToolStrip7"
        Me.ToolStrip7.Size = New System.Drawing.Size(101, 25)
        Me.ToolStrip7.TabIndex = 27
        Me.ToolStrip7.Text = "ToolStrip7"
        '
        'btnAddGroup
        '
        Me.btnAddGroup.Image = CType(resources.GetObject("btnAddGroup.Image"), System.Drawing.Image)
        Me.btnAddGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddGroup.Name = "btnAddGroup"
        Me.btnAddGroup.Size = New System.Drawing.Size(46, 22)
        Me.btnAddGroup.Text = "Add"
        '
        'btnEditGroup
        '
        Me.btnEditGroup.Image = CType(resources.GetObject("btnEditGroup.Image"), System.Drawing.Image)
        Me.btnEditGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditGroup.Name = "btnEditGroup"
        Me.btnEditGroup.Size = New System.Drawing.Size(45, 22)
        Me.btnEditGroup.Text = "Edit"
        '
        'btnDeleteGroup
        '
        Me.btnDeleteGroup.Image = CType(resources.GetObject("btnDeleteGroup.Image"), System.Drawing.Image)
        Me.btnDeleteGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteGroup.Name = "btnDeleteGroup"
        Me.btnDeleteGroup.Size = New System.Drawing.Size(58, 22)
        Me.btnDeleteGroup.Text = "Delete"
        Me.btnDeleteGroup.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(283, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Status Names:"
        '
        'LstStatus
        '
        Me.LstStatus.DataSource = Me.StatusBindingSource
        Me.LstStatus.DisplayMember = "StatusName"
        Me.LstStatus.FormattingEnabled = True
        Me.LstStatus.Location = New System.Drawing.Point(286, 40)
        Me.LstStatus.Name = "LstStatus"
        Me.LstStatus.Size = New System.Drawing.Size(182, 173)
        Me.LstStatus.TabIndex = 22
        Me.LstStatus.ValueMember = "GroupID"
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "Status"
        Me.StatusBindingSource.DataSource = Me.DSCustomers
        '
        'DSCustomers
        '
        Me.DSCustomers.DataSetName = "DSCustomers"
        Me.DSCustomers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Customer Groups:"
        '
        'lstGroups
        '
        Me.lstGroups.DataSource = Me.CustGroupsBindingSource
        Me.lstGroups.DisplayMember = "GroupName"
        Me.lstGroups.FormattingEnabled = True
        Me.lstGroups.Location = New System.Drawing.Point(22, 40)
        Me.lstGroups.Name = "lstGroups"
        Me.lstGroups.Size = New System.Drawing.Size(182, 173)
        Me.lstGroups.TabIndex = 16
        Me.lstGroups.ValueMember = "GroupID"
        '
        'CustGroupsBindingSource
        '
        Me.CustGroupsBindingSource.DataMember = "CustGroups"
        Me.CustGroupsBindingSource.DataSource = Me.DSCustomers
        '
        'TabbedDocument5
        '
        Me.TabbedDocument5.AllowClose = False
        Me.TabbedDocument5.AllowDockCenter = False
        Me.TabbedDocument5.BackColor = System.Drawing.Color.White
        Me.TabbedDocument5.Controls.Add(Me.Panel5)
        Me.TabbedDocument5.FloatingSize = New System.Drawing.Size(550, 400)
        Me.TabbedDocument5.Guid = New System.Guid("d8680f37-06af-41ff-ab19-850ba9dcca70")
        Me.TabbedDocument5.Location = New System.Drawing.Point(1, 21)
        Me.TabbedDocument5.Name = "TabbedDocument5"
        Me.TabbedDocument5.Size = New System.Drawing.Size(827, 574)
        Me.TabbedDocument5.TabIndex = 4
        Me.TabbedDocument5.Text = "Users and Groups"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel5.Controls.Add(Me.GroupBoxAdminOpts)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(827, 574)
        Me.Panel5.TabIndex = 2
        '
        'GroupBoxAdminOpts
        '
        Me.GroupBoxAdminOpts.Controls.Add(Me.ToolStrip6)
        Me.GroupBoxAdminOpts.Controls.Add(Me.lblNumUsers)
        Me.GroupBoxAdminOpts.Controls.Add(Me.Label15)
        Me.GroupBoxAdminOpts.Controls.Add(Me.ToolStrip1)
        Me.GroupBoxAdminOpts.Controls.Add(Me.Label7)
        Me.GroupBoxAdminOpts.Controls.Add(Me.cmbGroups)
        Me.GroupBoxAdminOpts.Controls.Add(Me.UsersGrid)
        Me.GroupBoxAdminOpts.Location = New System.Drawing.Point(5, 5)
        Me.GroupBoxAdminOpts.Name = "GroupBoxAdminOpts"
        Me.GroupBoxAdminOpts.Size = New System.Drawing.Size(811, 487)
        Me.GroupBoxAdminOpts.TabIndex = 1
        Me.GroupBoxAdminOpts.TabStop = False
        Me.GroupBoxAdminOpts.Text = "Change Group"
        '
        'ToolStrip6
        '
        Me.ToolStrip6.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnNewUserGroup, Me.btnEditUserGroup, Me.btnDeleteUserGroup})
        Me.ToolStrip6.Location = New System.Drawing.Point(251, 28)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.Size = New System.Drawing.Size(101, 25)
        Me.ToolStrip6.TabIndex = 11
        Me.ToolStrip6.Text = "ToolStrip6"
        '
        'btnNewUserGroup
        '
        Me.btnNewUserGroup.Image = CType(resources.GetObject("btnNewUserGroup.Image"), System.Drawing.Image)
        Me.btnNewUserGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNewUserGroup.Name = "btnNewUserGroup"
        Me.btnNewUserGroup.Size = New System.Drawing.Size(46, 22)
        Me.btnNewUserGroup.Text = "Add"
        '
        'btnEditUserGroup
        '
        Me.btnEditUserGroup.Image = CType(resources.GetObject("btnEditUserGroup.Image"), System.Drawing.Image)
        Me.btnEditUserGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditUserGroup.Name = "btnEditUserGroup"
        Me.btnEditUserGroup.Size = New System.Drawing.Size(45, 22)
        Me.btnEditUserGroup.Text = "Edit"
        '
        'btnDeleteUserGroup
        '
        Me.btnDeleteUserGroup.Image = CType(resources.GetObject("btnDeleteUserGroup.Image"), System.Drawing.Image)
        Me.btnDeleteUserGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteUserGroup.Name = "btnDeleteUserGroup"
        Me.btnDeleteUserGroup.Size = New System.Drawing.Size(58, 22)
        Me.btnDeleteUserGroup.Text = "Delete"
        Me.btnDeleteUserGroup.Visible = False
        '
        'lblNumUsers
        '
        Me.lblNumUsers.AutoSize = True
        Me.lblNumUsers.Location = New System.Drawing.Point(184, 383)
        Me.lblNumUsers.Name = "lblNumUsers"
        Me.lblNumUsers.Size = New System.Drawing.Size(53, 13)
        Me.lblNumUsers.TabIndex = 10
        Me.lblNumUsers.Text = "Unknown"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(25, 383)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(141, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Number of connected users:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddUser, Me.btnEditUser, Me.btnDeleteUser})
        Me.ToolStrip1.Location = New System.Drawing.Point(28, 102)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(101, 25)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnAddUser
        '
        Me.btnAddUser.Image = CType(resources.GetObject("btnAddUser.Image"), System.Drawing.Image)
        Me.btnAddUser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddUser.Name = "btnAddUser"
        Me.btnAddUser.Size = New System.Drawing.Size(46, 22)
        Me.btnAddUser.Text = "Add"
        '
        'btnEditUser
        '
        Me.btnEditUser.Image = CType(resources.GetObject("btnEditUser.Image"), System.Drawing.Image)
        Me.btnEditUser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditUser.Name = "btnEditUser"
        Me.btnEditUser.Size = New System.Drawing.Size(45, 22)
        Me.btnEditUser.Text = "Edit"
        '
        'btnDeleteUser
        '
        Me.btnDeleteUser.Image = CType(resources.GetObject("btnDeleteUser.Image"), System.Drawing.Image)
        Me.btnDeleteUser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteUser.Name = "btnDeleteUser"
        Me.btnDeleteUser.Size = New System.Drawing.Size(58, 22)
        Me.btnDeleteUser.Text = "Delete"
        Me.btnDeleteUser.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(25, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Group"
        '
        'cmbGroups
        '
        Me.cmbGroups.DataSource = Me.GroupsBindingSource
        Me.cmbGroups.DisplayMember = "Group_Name"
        Me.cmbGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGroups.FormattingEnabled = True
        Me.cmbGroups.Location = New System.Drawing.Point(67, 32)
        Me.cmbGroups.Name = "cmbGroups"
        Me.cmbGroups.Size = New System.Drawing.Size(161, 21)
        Me.cmbGroups.TabIndex = 2
        Me.cmbGroups.ValueMember = "Group_Id"
        '
        'GroupsBindingSource
        '
        Me.GroupsBindingSource.DataMember = "Groups"
        Me.GroupsBindingSource.DataSource = Me.DSUsers
        '
        'DSUsers
        '
        Me.DSUsers.DataSetName = "DSUsers"
        Me.DSUsers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsersGrid
        '
        Me.UsersGrid.AllowUserToAddRows = False
        Me.UsersGrid.AllowUserToDeleteRows = False
        Me.UsersGrid.AllowUserToOrderColumns = True
        Me.UsersGrid.AllowUserToResizeRows = False
        Me.UsersGrid.AutoGenerateColumns = False
        Me.UsersGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.UsersGrid.BackgroundColor = System.Drawing.Color.White
        Me.UsersGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UsersGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UsersGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.UsersGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UsersGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.First_Name, Me.Last_Name, Me.Email, Me.UserNameDataGridViewTextBoxColumn, Me.Connected})
        Me.UsersGrid.DataSource = Me.UsersBindingSource
        Me.UsersGrid.Location = New System.Drawing.Point(28, 130)
        Me.UsersGrid.MultiSelect = False
        Me.UsersGrid.Name = "UsersGrid"
        Me.UsersGrid.ReadOnly = True
        Me.UsersGrid.RowHeadersVisible = False
        Me.UsersGrid.RowTemplate.Height = 18
        Me.UsersGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.UsersGrid.Size = New System.Drawing.Size(756, 229)
        Me.UsersGrid.TabIndex = 1
        '
        'First_Name
        '
        Me.First_Name.DataPropertyName = "First_Name"
        Me.First_Name.HeaderText = "First Name"
        Me.First_Name.Name = "First_Name"
        Me.First_Name.ReadOnly = True
        '
        'Last_Name
        '
        Me.Last_Name.DataPropertyName = "Last_Name"
        Me.Last_Name.HeaderText = "Last Name"
        Me.Last_Name.Name = "Last_Name"
        Me.Last_Name.ReadOnly = True
        '
        'Email
        '
        Me.Email.DataPropertyName = "Email"
        Me.Email.HeaderText = "Email"
        Me.Email.Name = "Email"
        Me.Email.ReadOnly = True
        '
        'UserNameDataGridViewTextBoxColumn
        '
        Me.UserNameDataGridViewTextBoxColumn.DataPropertyName = "User_Name"
        Me.UserNameDataGridViewTextBoxColumn.HeaderText = "User_Name"
        Me.UserNameDataGridViewTextBoxColumn.Name = "UserNameDataGridViewTextBoxColumn"
        Me.UserNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'Connected
        '
        Me.Connected.DataPropertyName = "Connected"
        Me.Connected.HeaderText = "Connected"
        Me.Connected.Name = "Connected"
        Me.Connected.ReadOnly = True
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.DSUsers
        '
        'TabbedDocument6
        '
        Me.TabbedDocument6.AllowClose = False
        Me.TabbedDocument6.BackColor = System.Drawing.Color.White
        Me.TabbedDocument6.Controls.Add(Me.Panel8)
        Me.TabbedDocument6.FloatingSize = New System.Drawing.Size(550, 400)
        Me.TabbedDocument6.Guid = New System.Guid("a07cba32-1c02-4245-8267-e914ef64a37a")
        Me.TabbedDocument6.Location = New System.Drawing.Point(1, 21)
        Me.TabbedDocument6.Name = "TabbedDocument6"
        Me.TabbedDocument6.Size = New System.Drawing.Size(827, 574)
        Me.TabbedDocument6.TabIndex = 6
        Me.TabbedDocument6.Text = "Product Groups"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel8.Controls.Add(Me.GroupBox3)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(827, 574)
        Me.Panel8.TabIndex = 3
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ToolStrip3)
        Me.GroupBox3.Controls.Add(Me.ToolStrip2)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.cmbProductGroup)
        Me.GroupBox3.Controls.Add(Me.ProdDetailGrid)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(811, 487)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Product Groups"
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdAddProdGroup, Me.cmdEditProdGroup, Me.cmdDeleteProdGroup})
        Me.ToolStrip3.Location = New System.Drawing.Point(298, 28)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(101, 25)
        Me.ToolStrip3.TabIndex = 9
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'cmdAddProdGroup
        '
        Me.cmdAddProdGroup.Image = CType(resources.GetObject("cmdAddProdGroup.Image"), System.Drawing.Image)
        Me.cmdAddProdGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdAddProdGroup.Name = "cmdAddProdGroup"
        Me.cmdAddProdGroup.Size = New System.Drawing.Size(46, 22)
        Me.cmdAddProdGroup.Text = "Add"
        '
        'cmdEditProdGroup
        '
        Me.cmdEditProdGroup.Enabled = False
        Me.cmdEditProdGroup.Image = CType(resources.GetObject("cmdEditProdGroup.Image"), System.Drawing.Image)
        Me.cmdEditProdGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdEditProdGroup.Name = "cmdEditProdGroup"
        Me.cmdEditProdGroup.Size = New System.Drawing.Size(45, 22)
        Me.cmdEditProdGroup.Text = "Edit"
        '
        'cmdDeleteProdGroup
        '
        Me.cmdDeleteProdGroup.Enabled = False
        Me.cmdDeleteProdGroup.Image = CType(resources.GetObject("cmdDeleteProdGroup.Image"), System.Drawing.Image)
        Me.cmdDeleteProdGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDeleteProdGroup.Name = "cmdDeleteProdGroup"
        Me.cmdDeleteProdGroup.Size = New System.Drawing.Size(58, 22)
        Me.cmdDeleteProdGroup.Text = "Delete"
        Me.cmdDeleteProdGroup.Visible = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdAddProdDetail, Me.cmdEditProdDetails, Me.cmdDeleteProdDetail})
        Me.ToolStrip2.Location = New System.Drawing.Point(28, 102)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(101, 25)
        Me.ToolStrip2.TabIndex = 8
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'cmdAddProdDetail
        '
        Me.cmdAddProdDetail.Enabled = False
        Me.cmdAddProdDetail.Image = CType(resources.GetObject("cmdAddProdDetail.Image"), System.Drawing.Image)
        Me.cmdAddProdDetail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdAddProdDetail.Name = "cmdAddProdDetail"
        Me.cmdAddProdDetail.Size = New System.Drawing.Size(46, 22)
        Me.cmdAddProdDetail.Text = "Add"
        '
        'cmdEditProdDetails
        '
        Me.cmdEditProdDetails.Enabled = False
        Me.cmdEditProdDetails.Image = CType(resources.GetObject("cmdEditProdDetails.Image"), System.Drawing.Image)
        Me.cmdEditProdDetails.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdEditProdDetails.Name = "cmdEditProdDetails"
        Me.cmdEditProdDetails.Size = New System.Drawing.Size(45, 22)
        Me.cmdEditProdDetails.Text = "Edit"
        '
        'cmdDeleteProdDetail
        '
        Me.cmdDeleteProdDetail.Enabled = False
        Me.cmdDeleteProdDetail.Image = CType(resources.GetObject("cmdDeleteProdDetail.Image"), System.Drawing.Image)
        Me.cmdDeleteProdDetail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDeleteProdDetail.Name = "cmdDeleteProdDetail"
        Me.cmdDeleteProdDetail.Size = New System.Drawing.Size(58, 22)
        Me.cmdDeleteProdDetail.Text = "Delete"
        Me.cmdDeleteProdDetail.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(25, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(76, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Product Group"
        '
        'cmbProductGroup
        '
        Me.cmbProductGroup.DataSource = Me.GetProdGroupsBindingSource
        Me.cmbProductGroup.DisplayMember = "ProdGroupName"
        Me.cmbProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProductGroup.FormattingEnabled = True
        Me.cmbProductGroup.Location = New System.Drawing.Point(116, 32)
        Me.cmbProductGroup.Name = "cmbProductGroup"
        Me.cmbProductGroup.Size = New System.Drawing.Size(161, 21)
        Me.cmbProductGroup.TabIndex = 2
        Me.cmbProductGroup.ValueMember = "ProdGroupID"
        '
        'GetProdGroupsBindingSource
        '
        Me.GetProdGroupsBindingSource.DataMember = "Get_ProdGroups"
        Me.GetProdGroupsBindingSource.DataSource = Me.DSProducts
        '
        'DSProducts
        '
        Me.DSProducts.DataSetName = "DSProducts"
        Me.DSProducts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProdDetailGrid
        '
        Me.ProdDetailGrid.AllowUserToAddRows = False
        Me.ProdDetailGrid.AllowUserToDeleteRows = False
        Me.ProdDetailGrid.AllowUserToOrderColumns = True
        Me.ProdDetailGrid.AllowUserToResizeRows = False
        Me.ProdDetailGrid.AutoGenerateColumns = False
        Me.ProdDetailGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProdDetailGrid.BackgroundColor = System.Drawing.Color.White
        Me.ProdDetailGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProdDetailGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProdDetailGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.ProdDetailGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProdDetailGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProdDetailNameDataGridViewTextBoxColumn, Me.NotesDataGridViewTextBoxColumn})
        Me.ProdDetailGrid.DataSource = Me.GetProdDetailsBindingSource
        Me.ProdDetailGrid.Location = New System.Drawing.Point(28, 130)
        Me.ProdDetailGrid.MultiSelect = False
        Me.ProdDetailGrid.Name = "ProdDetailGrid"
        Me.ProdDetailGrid.ReadOnly = True
        Me.ProdDetailGrid.RowHeadersVisible = False
        Me.ProdDetailGrid.RowTemplate.Height = 18
        Me.ProdDetailGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProdDetailGrid.Size = New System.Drawing.Size(731, 229)
        Me.ProdDetailGrid.TabIndex = 1
        '
        'ProdDetailNameDataGridViewTextBoxColumn
        '
        Me.ProdDetailNameDataGridViewTextBoxColumn.DataPropertyName = "ProdDetailName"
        Me.ProdDetailNameDataGridViewTextBoxColumn.HeaderText = "Product Detail Name"
        Me.ProdDetailNameDataGridViewTextBoxColumn.Name = "ProdDetailNameDataGridViewTextBoxColumn"
        Me.ProdDetailNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NotesDataGridViewTextBoxColumn
        '
        Me.NotesDataGridViewTextBoxColumn.DataPropertyName = "Notes"
        Me.NotesDataGridViewTextBoxColumn.HeaderText = "Notes"
        Me.NotesDataGridViewTextBoxColumn.Name = "NotesDataGridViewTextBoxColumn"
        Me.NotesDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GetProdDetailsBindingSource
        '
        Me.GetProdDetailsBindingSource.DataMember = "Get_ProdDetails"
        Me.GetProdDetailsBindingSource.DataSource = Me.DSProducts
        '
        'TabbedDocument7
        '
        Me.TabbedDocument7.AllowClose = False
        Me.TabbedDocument7.BackColor = System.Drawing.Color.White
        Me.TabbedDocument7.Controls.Add(Me.GroupBox4)
        Me.TabbedDocument7.FloatingSize = New System.Drawing.Size(550, 400)
        Me.TabbedDocument7.Guid = New System.Guid("bad97578-96c4-47d3-8e12-985134672a5a")
        Me.TabbedDocument7.Location = New System.Drawing.Point(1, 21)
        Me.TabbedDocument7.Name = "TabbedDocument7"
        Me.TabbedDocument7.Size = New System.Drawing.Size(827, 574)
        Me.TabbedDocument7.TabIndex = 7
        Me.TabbedDocument7.Text = "Issue Groups"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.ToolStrip4)
        Me.GroupBox4.Controls.Add(Me.ToolStrip5)
        Me.GroupBox4.Controls.Add(Me.MegaDataGridView3)
        Me.GroupBox4.Controls.Add(Me.cmbIssueGroups)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(813, 492)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Issue Groups"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(22, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(67, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Issue Group:"
        '
        'ToolStrip4
        '
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdAddIssueGroup, Me.cmdEditIssueGroup, Me.cmdDeleteIssueGroup})
        Me.ToolStrip4.Location = New System.Drawing.Point(305, 34)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(101, 25)
        Me.ToolStrip4.TabIndex = 12
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'cmdAddIssueGroup
        '
        Me.cmdAddIssueGroup.Image = CType(resources.GetObject("cmdAddIssueGroup.Image"), System.Drawing.Image)
        Me.cmdAddIssueGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdAddIssueGroup.Name = "cmdAddIssueGroup"
        Me.cmdAddIssueGroup.Size = New System.Drawing.Size(46, 22)
        Me.cmdAddIssueGroup.Text = "Add"
        '
        'cmdEditIssueGroup
        '
        Me.cmdEditIssueGroup.Image = CType(resources.GetObject("cmdEditIssueGroup.Image"), System.Drawing.Image)
        Me.cmdEditIssueGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdEditIssueGroup.Name = "cmdEditIssueGroup"
        Me.cmdEditIssueGroup.Size = New System.Drawing.Size(45, 22)
        Me.cmdEditIssueGroup.Text = "Edit"
        '
        'cmdDeleteIssueGroup
        '
        Me.cmdDeleteIssueGroup.Image = CType(resources.GetObject("cmdDeleteIssueGroup.Image"), System.Drawing.Image)
        Me.cmdDeleteIssueGroup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDeleteIssueGroup.Name = "cmdDeleteIssueGroup"
        Me.cmdDeleteIssueGroup.Size = New System.Drawing.Size(58, 22)
        Me.cmdDeleteIssueGroup.Text = "Delete"
        Me.cmdDeleteIssueGroup.Visible = False
        '
        'ToolStrip5
        '
        Me.ToolStrip5.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdAddIssue, Me.cmdEditIssue, Me.cmdDeleteIssue})
        Me.ToolStrip5.Location = New System.Drawing.Point(25, 112)
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Size = New System.Drawing.Size(101, 25)
        Me.ToolStrip5.TabIndex = 11
        Me.ToolStrip5.Text = "ToolStrip5"
        '
        'cmdAddIssue
        '
        Me.cmdAddIssue.Image = CType(resources.GetObject("cmdAddIssue.Image"), System.Drawing.Image)
        Me.cmdAddIssue.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdAddIssue.Name = "cmdAddIssue"
        Me.cmdAddIssue.Size = New System.Drawing.Size(46, 22)
        Me.cmdAddIssue.Text = "Add"
        '
        'cmdEditIssue
        '
        Me.cmdEditIssue.Image = CType(resources.GetObject("cmdEditIssue.Image"), System.Drawing.Image)
        Me.cmdEditIssue.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdEditIssue.Name = "cmdEditIssue"
        Me.cmdEditIssue.Size = New System.Drawing.Size(45, 22)
        Me.cmdEditIssue.Text = "Edit"
        '
        'cmdDeleteIssue
        '
        Me.cmdDeleteIssue.Image = CType(resources.GetObject("cmdDeleteIssue.Image"), System.Drawing.Image)
        Me.cmdDeleteIssue.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDeleteIssue.Name = "cmdDeleteIssue"
        Me.cmdDeleteIssue.Size = New System.Drawing.Size(58, 22)
        Me.cmdDeleteIssue.Text = "Delete"
        Me.cmdDeleteIssue.Visible = False
        '
        'MegaDataGridView3
        '
        Me.MegaDataGridView3.AllowUserToAddRows = False
        Me.MegaDataGridView3.AllowUserToDeleteRows = False
        Me.MegaDataGridView3.AllowUserToOrderColumns = True
        Me.MegaDataGridView3.AllowUserToResizeRows = False
        Me.MegaDataGridView3.AutoGenerateColumns = False
        Me.MegaDataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView3.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView3.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.MegaDataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IssueNameDataGridViewTextBoxColumn})
        Me.MegaDataGridView3.DataSource = Me.IssuesBindingSource
        Me.MegaDataGridView3.Location = New System.Drawing.Point(25, 140)
        Me.MegaDataGridView3.MultiSelect = False
        Me.MegaDataGridView3.Name = "MegaDataGridView3"
        Me.MegaDataGridView3.ReadOnly = True
        Me.MegaDataGridView3.RowHeadersVisible = False
        Me.MegaDataGridView3.RowTemplate.Height = 18
        Me.MegaDataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView3.Size = New System.Drawing.Size(732, 229)
        Me.MegaDataGridView3.TabIndex = 10
        '
        'IssueNameDataGridViewTextBoxColumn
        '
        Me.IssueNameDataGridViewTextBoxColumn.DataPropertyName = "issueName"
        Me.IssueNameDataGridViewTextBoxColumn.HeaderText = "Issue Name"
        Me.IssueNameDataGridViewTextBoxColumn.Name = "IssueNameDataGridViewTextBoxColumn"
        Me.IssueNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IssuesBindingSource
        '
        Me.IssuesBindingSource.DataMember = "Get_Issues"
        Me.IssuesBindingSource.DataSource = Me.DsIssues
        '
        'DsIssues
        '
        Me.DsIssues.DataSetName = "DSIssues"
        Me.DsIssues.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbIssueGroups
        '
        Me.cmbIssueGroups.DataSource = Me.IssueGroupsBindingSource
        Me.cmbIssueGroups.DisplayMember = "IssueGroupName"
        Me.cmbIssueGroups.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIssueGroups.FormattingEnabled = True
        Me.cmbIssueGroups.Location = New System.Drawing.Point(120, 38)
        Me.cmbIssueGroups.Name = "cmbIssueGroups"
        Me.cmbIssueGroups.Size = New System.Drawing.Size(158, 21)
        Me.cmbIssueGroups.TabIndex = 0
        Me.cmbIssueGroups.ValueMember = "IssueGroupID"
        '
        'IssueGroupsBindingSource
        '
        Me.IssueGroupsBindingSource.DataMember = "Get_IssueGroups"
        Me.IssueGroupsBindingSource.DataSource = Me.DsIssues
        '
        'EmailTab
        '
        Me.EmailTab.AllowClose = False
        Me.EmailTab.BackColor = System.Drawing.Color.White
        Me.EmailTab.Controls.Add(Me.Panel9)
        Me.EmailTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.EmailTab.Guid = New System.Guid("dcedcb86-c41c-4ad5-8046-9e571e2b69b5")
        Me.EmailTab.Location = New System.Drawing.Point(1, 21)
        Me.EmailTab.Name = "EmailTab"
        Me.EmailTab.Size = New System.Drawing.Size(827, 574)
        Me.EmailTab.TabIndex = 8
        Me.EmailTab.Text = "Email Settings"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.GroupBox6)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(827, 574)
        Me.Panel9.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.txtReplyToAddress)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.txtPort)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.txtpassword)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.txtusername)
        Me.GroupBox6.Controls.Add(Me.chkUseCredentials)
        Me.GroupBox6.Controls.Add(Me.txtSMTPServer)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.chkUseEmail)
        Me.GroupBox6.Location = New System.Drawing.Point(11, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(805, 484)
        Me.GroupBox6.TabIndex = 60
        Me.GroupBox6.TabStop = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(37, 346)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 13)
        Me.Label25.TabIndex = 71
        Me.Label25.Text = "Reply to Address:"
        '
        'txtReplyToAddress
        '
        Me.txtReplyToAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmailSettingsBindingSource, "ReplyTo", True))
        Me.txtReplyToAddress.Location = New System.Drawing.Point(40, 362)
        Me.txtReplyToAddress.MaxLength = 300
        Me.txtReplyToAddress.Name = "txtReplyToAddress"
        Me.txtReplyToAddress.Size = New System.Drawing.Size(340, 20)
        Me.txtReplyToAddress.TabIndex = 70
        '
        'EmailSettingsBindingSource
        '
        Me.EmailSettingsBindingSource.DataMember = "EmailSettings"
        Me.EmailSettingsBindingSource.DataSource = Me.DSEmailSettings
        '
        'DSEmailSettings
        '
        Me.DSEmailSettings.DataSetName = "DSEmailSettings"
        Me.DSEmailSettings.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(37, 297)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 13)
        Me.Label23.TabIndex = 69
        Me.Label23.Text = "Port Number:"
        '
        'txtPort
        '
        Me.txtPort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmailSettingsBindingSource, "Port", True))
        Me.txtPort.Location = New System.Drawing.Point(40, 313)
        Me.txtPort.MaxLength = 10
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(78, 20)
        Me.txtPort.TabIndex = 68
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(37, 236)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "Password:"
        '
        'txtpassword
        '
        Me.txtpassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmailSettingsBindingSource, "Password", True))
        Me.txtpassword.Location = New System.Drawing.Point(40, 252)
        Me.txtpassword.MaxLength = 300
        Me.txtpassword.Name = "txtpassword"
        Me.txtpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpassword.Size = New System.Drawing.Size(340, 20)
        Me.txtpassword.TabIndex = 66
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(37, 197)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 13)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "Username:"
        '
        'txtusername
        '
        Me.txtusername.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmailSettingsBindingSource, "Username", True))
        Me.txtusername.Location = New System.Drawing.Point(40, 213)
        Me.txtusername.MaxLength = 300
        Me.txtusername.Name = "txtusername"
        Me.txtusername.Size = New System.Drawing.Size(340, 20)
        Me.txtusername.TabIndex = 64
        '
        'chkUseCredentials
        '
        Me.chkUseCredentials.AutoSize = True
        Me.chkUseCredentials.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmailSettingsBindingSource, "UseCred", True))
        Me.chkUseCredentials.Location = New System.Drawing.Point(40, 164)
        Me.chkUseCredentials.Name = "chkUseCredentials"
        Me.chkUseCredentials.Size = New System.Drawing.Size(100, 17)
        Me.chkUseCredentials.TabIndex = 63
        Me.chkUseCredentials.Text = "Use Credentials"
        Me.chkUseCredentials.UseVisualStyleBackColor = True
        '
        'txtSMTPServer
        '
        Me.txtSMTPServer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmailSettingsBindingSource, "SmtpOutgoing", True))
        Me.txtSMTPServer.Location = New System.Drawing.Point(40, 108)
        Me.txtSMTPServer.MaxLength = 300
        Me.txtSMTPServer.Name = "txtSMTPServer"
        Me.txtSMTPServer.Size = New System.Drawing.Size(340, 20)
        Me.txtSMTPServer.TabIndex = 62
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(37, 92)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 13)
        Me.Label22.TabIndex = 61
        Me.Label22.Text = "Smtp Server:"
        '
        'chkUseEmail
        '
        Me.chkUseEmail.AutoSize = True
        Me.chkUseEmail.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.EmailSettingsBindingSource, "UseEmail", True))
        Me.chkUseEmail.Location = New System.Drawing.Point(40, 54)
        Me.chkUseEmail.Name = "chkUseEmail"
        Me.chkUseEmail.Size = New System.Drawing.Size(149, 17)
        Me.chkUseEmail.TabIndex = 60
        Me.chkUseEmail.Text = "Enable Email Functionality"
        Me.chkUseEmail.UseVisualStyleBackColor = True
        '
        'SandDockManager1
        '
        Me.SandDockManager1.AllowDockContainerResize = False
        Me.SandDockManager1.DockSystemContainer = Me
        Me.SandDockManager1.MaximumDockContainerSize = 480
        Me.SandDockManager1.OwnerForm = Me
        '
        'CustGroupsTableAdapter
        '
        Me.CustGroupsTableAdapter.ClearBeforeFill = True
        '
        'GroupsTableAdapter
        '
        Me.GroupsTableAdapter.ClearBeforeFill = True
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'Get_ProdGroupsTableAdapter
        '
        Me.Get_ProdGroupsTableAdapter.ClearBeforeFill = True
        '
        'Get_ProdDetailsTableAdapter
        '
        Me.Get_ProdDetailsTableAdapter.ClearBeforeFill = True
        '
        'Get_IssueGroupsTableAdapter
        '
        Me.Get_IssueGroupsTableAdapter.ClearBeforeFill = True
        '
        'Get_IssuesTableAdapter
        '
        Me.Get_IssuesTableAdapter.ClearBeforeFill = True
        '
        'Get_SeveritesTableAdapter
        '
        Me.Get_SeveritesTableAdapter.ClearBeforeFill = True
        '
        'GetSLATimesIDsBindingSource
        '
        Me.GetSLATimesIDsBindingSource.DataMember = "GetSLATimes_IDs"
        Me.GetSLATimesIDsBindingSource.DataSource = Me.DSSLAConfig
        '
        'GetSLATimesTableAdapter
        '
        Me.GetSLATimesTableAdapter.ClearBeforeFill = True
        '
        'GetSLATimes_IDsTableAdapter
        '
        Me.GetSLATimes_IDsTableAdapter.ClearBeforeFill = True
        '
        'GetSLAsTableAdapter
        '
        Me.GetSLAsTableAdapter.ClearBeforeFill = True
        '
        'GetSeverityTimesTableAdapter
        '
        Me.GetSeverityTimesTableAdapter.ClearBeforeFill = True
        '
        'StatusTableAdapter
        '
        Me.StatusTableAdapter.ClearBeforeFill = True
        '
        'EmailSettingsTableAdapter
        '
        Me.EmailSettingsTableAdapter.ClearBeforeFill = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(412, 58)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(303, 13)
        Me.Label24.TabIndex = 72
        Me.Label24.Text = "Enabling this flag will allow you to email customers and analysts"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(412, 115)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(204, 13)
        Me.Label26.TabIndex = 73
        Me.Label26.Text = "Enter your outgoing SMTP server address"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(412, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(368, 13)
        Me.Label27.TabIndex = 74
        Me.Label27.Text = "Enabling this flag will tell the program to use your details when sending emails"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(412, 216)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(137, 13)
        Me.Label28.TabIndex = 75
        Me.Label28.Text = "Enter your SMTP username"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(412, 255)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(136, 13)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "Enter your SMTP password"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(412, 365)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(131, 13)
        Me.Label30.TabIndex = 77
        Me.Label30.Text = "Enter a 'Reply To' address"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(412, 316)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(302, 13)
        Me.Label31.TabIndex = 78
        Me.Label31.Text = "Enter your port number here. Note the standard email port is 25"
        '
        'frmAdminOpts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 596)
        Me.Controls.Add(DocumentContainer1)
        Me.Name = "frmAdminOpts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Administator Options"
        DocumentContainer1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.TabbedDocument1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Details_frame.ResumeLayout(False)
        Me.Details_frame.PerformLayout()
        CType(Me.SLATimes_Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSLATimesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSLAConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSeveritesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSeverity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.Main_frame.ResumeLayout(False)
        Me.TabbedDocument2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.SLA_Summary.ResumeLayout(False)
        CType(Me.SLAGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSLAsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SLASetup_frame.ResumeLayout(False)
        Me.SLASetup_frame.PerformLayout()
        CType(Me.SLA_grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSeverityTimesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabbedDocument3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.CustomerCustomsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabbedDocument4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ToolStrip8.ResumeLayout(False)
        Me.ToolStrip8.PerformLayout()
        Me.ToolStrip7.ResumeLayout(False)
        Me.ToolStrip7.PerformLayout()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabbedDocument5.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBoxAdminOpts.ResumeLayout(False)
        Me.GroupBoxAdminOpts.PerformLayout()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.GroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabbedDocument6.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.GetProdGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSProducts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdDetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetProdDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabbedDocument7.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.ToolStrip5.ResumeLayout(False)
        Me.ToolStrip5.PerformLayout()
        CType(Me.MegaDataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IssuesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsIssues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IssueGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EmailTab.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.EmailSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSEmailSettings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomDropDownValuesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSLATimesIDsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
