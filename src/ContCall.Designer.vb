Partial Class ContCall
    Inherits TD.SandDock.UserTabbedDocument

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContCall))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DocumentContainer1 As TD.SandDock.DocumentContainer
        Me.CallNotesTab = New TD.SandDock.TabbedDocument()
        Me.CallDets_Pnl = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.CallNotesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCall = New LorriLix.DSCall()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.btnAddNote = New System.Windows.Forms.ToolStripButton()
        Me.btnEditnote = New System.Windows.Forms.ToolStripButton()
        Me.btnUpdateNote = New System.Windows.Forms.ToolStripButton()
        Me.btnCancelNote = New System.Windows.Forms.ToolStripButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.txtNoteDescription = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DataGrid_calls = New System.Windows.Forms.DataGridView()
        Me.Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallNoteDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoggingAnalystName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.HistoryTab = New TD.SandDock.TabbedDocument()
        Me.CallHistoryPnl = New System.Windows.Forms.Panel()
        Me.MegaDataGridView1 = New LorriLix.MegaDataGridView()
        Me.PaddedCallID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeverityName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallHeading = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallLoggedDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallAnalystName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallGroupName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetcallsbyCustIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.cmdOpenCall = New System.Windows.Forms.ToolStripButton()
        Me.AttachTab = New TD.SandDock.TabbedDocument()
        Me.InfoPnl = New System.Windows.Forms.Panel()
        Me.AttachGrid = New LorriLix.MegaDataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttachmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnOpen = New System.Windows.Forms.ToolStripButton()
        Me.btnAdd = New System.Windows.Forms.ToolStripButton()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.Linktab = New TD.SandDock.TabbedDocument()
        Me.pnlLink = New System.Windows.Forms.Panel()
        Me.MegaDataGridView2 = New LorriLix.MegaDataGridView()
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.btnOpenLink = New System.Windows.Forms.ToolStripButton()
        Me.btnAddLink = New System.Windows.Forms.ToolStripSplitButton()
        Me.mnuLinkCall = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLinkCustomer = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLinkKB = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDeleteLink = New System.Windows.Forms.ToolStripButton()
        Me.SandDockManager1 = New TD.SandDock.SandDockManager()
        Me.pnlTabs = New System.Windows.Forms.Panel()
        Me.CallBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IssuesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IssueGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CallToolstrip = New System.Windows.Forms.ToolStrip()
        Me.cmdSaveCall = New System.Windows.Forms.ToolStripButton()
        Me.cmdSaveClose = New System.Windows.Forms.ToolStripButton()
        Me.btnEditCall = New System.Windows.Forms.ToolStripButton()
        Me.cmdCloseCall = New System.Windows.Forms.ToolStripButton()
        Me.mnuReassign = New System.Windows.Forms.ToolStripDropDownButton()
        Me.cmdCustomer = New System.Windows.Forms.ToolStripButton()
        Me.btnPrintPreview = New System.Windows.Forms.ToolStripButton()
        Me.cmdReopenCall = New System.Windows.Forms.ToolStripButton()
        Me.cmdCancel = New System.Windows.Forms.ToolStripButton()
        Me.Savecmd = New System.Windows.Forms.ToolStripButton()
        Me.mnuReassign2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.cmdCloseCall1 = New System.Windows.Forms.ToolStripButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerTableAdapter = New LorriLix.DSCallTableAdapters.CustomerTableAdapter()
        Me.ContactsTableAdapter = New LorriLix.DSCallTableAdapters.ContactsTableAdapter()
        Me.GetCallTableAdapter = New LorriLix.DSCallTableAdapters.GetCallTableAdapter()
        Me.GetCallNotesTableAdapter = New LorriLix.DSCallTableAdapters.GetCallNotesTableAdapter()
        Me.Get_IssueGroupsTableAdapter = New LorriLix.DSCallTableAdapters.Get_IssueGroupsTableAdapter()
        Me.Get_IssuesTableAdapter = New LorriLix.DSCallTableAdapters.Get_IssuesTableAdapter()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DSCustom = New LorriLix.DSCustom()
        Me.CustomMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomMainTableAdapter = New LorriLix.DSCustomTableAdapters.CustomMainTableAdapter()
        Me.CustomDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomDetailTableAdapter = New LorriLix.DSCustomTableAdapters.CustomDetailTableAdapter()
        Me.CallgroupsTableAdapter = New LorriLix.DSCallTableAdapters.CallgroupsTableAdapter()
        Me.CallUsersTableAdapter = New LorriLix.DSCallTableAdapters.CallUsersTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pnlMainDetails = New System.Windows.Forms.Panel()
        Me.grpCallMain = New System.Windows.Forms.GroupBox()
        Me.txtCloseAnalyst = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtCloseGroup = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtCloseDate = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCustID = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CallID_lbl = New System.Windows.Forms.Label()
        Me.lblClosure = New System.Windows.Forms.Label()
        Me.txtCallClosureNotes = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboIssue = New System.Windows.Forms.ComboBox()
        Me.GetIssueGroupsGetIssuesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboIssueGroup = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtCallDescription = New System.Windows.Forms.TextBox()
        Me.txtCallHeading = New System.Windows.Forms.TextBox()
        Me.lblCallHeading = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CustomFieldPanel1 = New LorriLix.CustomFieldPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtContactEmail = New System.Windows.Forms.TextBox()
        Me.txtContactMobile = New System.Windows.Forms.TextBox()
        Me.cboContacts = New System.Windows.Forms.ComboBox()
        Me.txtContactPhone = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtSLABreached = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtElapsed = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSLA_ID = New System.Windows.Forms.TextBox()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtHours = New System.Windows.Forms.TextBox()
        Me.txtAnalystName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtGroupName = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboStatus = New System.Windows.Forms.ComboBox()
        Me.StatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LoggingAnalystID_txt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboPriority = New System.Windows.Forms.ComboBox()
        Me.GetSeveritiesAllBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LogDate_txt = New System.Windows.Forms.TextBox()
        Me.StatusTableAdapter = New LorriLix.DSCallTableAdapters.StatusTableAdapter()
        Me.Get_calls_by_CustIDTableAdapter = New LorriLix.DSCallTableAdapters.Get_calls_by_CustIDTableAdapter()
        Me.Attachname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetHoursBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Get_HoursTableAdapter = New LorriLix.DSCallTableAdapters.Get_HoursTableAdapter()
        Me.Get_Severities_AllTableAdapter = New LorriLix.DSCallTableAdapters.Get_Severities_AllTableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LinksTableAdapter = New LorriLix.DSCallTableAdapters.LinksTableAdapter()
        Me.AttachmentsTableAdapter = New LorriLix.DSCallTableAdapters.AttachmentsTableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetIssueGroupsGetIssuesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CallUsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        DocumentContainer1 = New TD.SandDock.DocumentContainer()
        DocumentContainer1.SuspendLayout()
        Me.CallNotesTab.SuspendLayout()
        Me.CallDets_Pnl.SuspendLayout()
        CType(Me.CallNotesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip3.SuspendLayout()
        CType(Me.DataGrid_calls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HistoryTab.SuspendLayout()
        Me.CallHistoryPnl.SuspendLayout()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetcallsbyCustIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.AttachTab.SuspendLayout()
        Me.InfoPnl.SuspendLayout()
        CType(Me.AttachGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttachmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.Linktab.SuspendLayout()
        Me.pnlLink.SuspendLayout()
        CType(Me.MegaDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip4.SuspendLayout()
        Me.pnlTabs.SuspendLayout()
        CType(Me.CallBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IssuesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IssueGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CallToolstrip.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.pnlMainDetails.SuspendLayout()
        Me.grpCallMain.SuspendLayout()
        CType(Me.GetIssueGroupsGetIssuesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSeveritiesAllBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetHoursBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetIssueGroupsGetIssuesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CallUsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DocumentContainer1
        '
        DocumentContainer1.Controls.Add(Me.CallNotesTab)
        DocumentContainer1.Controls.Add(Me.HistoryTab)
        DocumentContainer1.Controls.Add(Me.AttachTab)
        DocumentContainer1.Controls.Add(Me.Linktab)
        DocumentContainer1.LayoutSystem = New TD.SandDock.SplitLayoutSystem(250, 400, System.Windows.Forms.Orientation.Horizontal, New TD.SandDock.LayoutSystemBase() {New TD.SandDock.DocumentLayoutSystem(939, 344, New TD.SandDock.DockControl() {Me.CallNotesTab, Me.HistoryTab, Me.AttachTab, Me.Linktab}, Me.CallNotesTab)})
        DocumentContainer1.Location = New System.Drawing.Point(0, 0)
        DocumentContainer1.Manager = Me.SandDockManager1
        DocumentContainer1.Name = "DocumentContainer1"
        DocumentContainer1.Size = New System.Drawing.Size(941, 346)
        DocumentContainer1.TabIndex = 7
        '
        'CallNotesTab
        '
        Me.CallNotesTab.AllowClose = False
        Me.CallNotesTab.AllowCollapse = False
        Me.CallNotesTab.AllowDockCenter = False
        Me.CallNotesTab.Controls.Add(Me.CallDets_Pnl)
        Me.CallNotesTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.CallNotesTab.Guid = New System.Guid("4df11449-27e5-47ef-8f7d-45d46927874c")
        Me.CallNotesTab.Location = New System.Drawing.Point(1, 21)
        Me.CallNotesTab.Name = "CallNotesTab"
        Me.CallNotesTab.Size = New System.Drawing.Size(939, 324)
        Me.CallNotesTab.TabIndex = 0
        Me.CallNotesTab.TabText = "Call Notes"
        Me.CallNotesTab.Text = "TabbedDocument1"
        '
        'CallDets_Pnl
        '
        Me.CallDets_Pnl.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CallDets_Pnl.Controls.Add(Me.TextBox3)
        Me.CallDets_Pnl.Controls.Add(Me.Label18)
        Me.CallDets_Pnl.Controls.Add(Me.TextBox6)
        Me.CallDets_Pnl.Controls.Add(Me.Label24)
        Me.CallDets_Pnl.Controls.Add(Me.TextBox5)
        Me.CallDets_Pnl.Controls.Add(Me.ToolStrip3)
        Me.CallDets_Pnl.Controls.Add(Me.Label17)
        Me.CallDets_Pnl.Controls.Add(Me.TextBox4)
        Me.CallDets_Pnl.Controls.Add(Me.txtNoteDescription)
        Me.CallDets_Pnl.Controls.Add(Me.Label16)
        Me.CallDets_Pnl.Controls.Add(Me.DataGrid_calls)
        Me.CallDets_Pnl.Controls.Add(Me.Label15)
        Me.CallDets_Pnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CallDets_Pnl.Location = New System.Drawing.Point(0, 0)
        Me.CallDets_Pnl.Name = "CallDets_Pnl"
        Me.CallDets_Pnl.Size = New System.Drawing.Size(939, 324)
        Me.CallDets_Pnl.TabIndex = 0
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallNotesBindingSource, "CallNoteDate", True))
        Me.TextBox3.Location = New System.Drawing.Point(295, 52)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(128, 20)
        Me.TextBox3.TabIndex = 49
        '
        'CallNotesBindingSource
        '
        Me.CallNotesBindingSource.DataMember = "GetCallNotes"
        Me.CallNotesBindingSource.DataSource = Me.DsCall
        '
        'DsCall
        '
        Me.DsCall.DataSetName = "DSCall"
        Me.DsCall.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(295, 37)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 14)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "Date Created:"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallNotesBindingSource, "LoggingAnalystName", True))
        Me.TextBox6.Location = New System.Drawing.Point(438, 52)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(149, 20)
        Me.TextBox6.TabIndex = 47
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(438, 36)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(64, 14)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "Created By:"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallNotesBindingSource, "AmendDate", True))
        Me.TextBox5.Location = New System.Drawing.Point(616, 52)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(128, 20)
        Me.TextBox5.TabIndex = 45
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddNote, Me.btnEditnote, Me.btnUpdateNote, Me.btnCancelNote})
        Me.ToolStrip3.Location = New System.Drawing.Point(8, 9)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(326, 25)
        Me.ToolStrip3.TabIndex = 17
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'btnAddNote
        '
        Me.btnAddNote.Image = CType(resources.GetObject("btnAddNote.Image"), System.Drawing.Image)
        Me.btnAddNote.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddNote.Name = "btnAddNote"
        Me.btnAddNote.Size = New System.Drawing.Size(72, 22)
        Me.btnAddNote.Text = "Add Note"
        '
        'btnEditnote
        '
        Me.btnEditnote.Image = CType(resources.GetObject("btnEditnote.Image"), System.Drawing.Image)
        Me.btnEditnote.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditnote.Name = "btnEditnote"
        Me.btnEditnote.Size = New System.Drawing.Size(71, 22)
        Me.btnEditnote.Text = "Edit Note"
        '
        'btnUpdateNote
        '
        Me.btnUpdateNote.Enabled = False
        Me.btnUpdateNote.Image = CType(resources.GetObject("btnUpdateNote.Image"), System.Drawing.Image)
        Me.btnUpdateNote.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUpdateNote.Name = "btnUpdateNote"
        Me.btnUpdateNote.Size = New System.Drawing.Size(88, 22)
        Me.btnUpdateNote.Text = "Update Note"
        Me.btnUpdateNote.ToolTipText = "Update Note"
        '
        'btnCancelNote
        '
        Me.btnCancelNote.Enabled = False
        Me.btnCancelNote.Image = CType(resources.GetObject("btnCancelNote.Image"), System.Drawing.Image)
        Me.btnCancelNote.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancelNote.Name = "btnCancelNote"
        Me.btnCancelNote.Size = New System.Drawing.Size(85, 22)
        Me.btnCancelNote.Text = "Cancel Note"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(613, 36)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 14)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "Amended Date:"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallNotesBindingSource, "AmendAnalystName", True))
        Me.TextBox4.Location = New System.Drawing.Point(760, 52)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(149, 20)
        Me.TextBox4.TabIndex = 43
        '
        'txtNoteDescription
        '
        Me.txtNoteDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtNoteDescription.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtNoteDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallNotesBindingSource, "NoteDescription", True))
        Me.txtNoteDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoteDescription.Location = New System.Drawing.Point(295, 92)
        Me.txtNoteDescription.MaxLength = 2000
        Me.txtNoteDescription.Multiline = True
        Me.txtNoteDescription.Name = "txtNoteDescription"
        Me.txtNoteDescription.ReadOnly = True
        Me.txtNoteDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNoteDescription.Size = New System.Drawing.Size(634, 221)
        Me.txtNoteDescription.TabIndex = 40
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(757, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 14)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "Amended By:"
        '
        'DataGrid_calls
        '
        Me.DataGrid_calls.AllowUserToAddRows = False
        Me.DataGrid_calls.AllowUserToDeleteRows = False
        Me.DataGrid_calls.AllowUserToOrderColumns = True
        Me.DataGrid_calls.AllowUserToResizeRows = False
        Me.DataGrid_calls.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGrid_calls.AutoGenerateColumns = False
        Me.DataGrid_calls.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGrid_calls.BackgroundColor = System.Drawing.Color.White
        Me.DataGrid_calls.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGrid_calls.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGrid_calls.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid_calls.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Note, Me.CallNoteDate, Me.LoggingAnalystName})
        Me.DataGrid_calls.DataSource = Me.CallNotesBindingSource
        Me.DataGrid_calls.Location = New System.Drawing.Point(8, 37)
        Me.DataGrid_calls.MultiSelect = False
        Me.DataGrid_calls.Name = "DataGrid_calls"
        Me.DataGrid_calls.ReadOnly = True
        Me.DataGrid_calls.RowHeadersVisible = False
        Me.DataGrid_calls.RowTemplate.Height = 18
        Me.DataGrid_calls.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid_calls.Size = New System.Drawing.Size(281, 276)
        Me.DataGrid_calls.TabIndex = 39
        '
        'Note
        '
        Me.Note.FillWeight = 40.0!
        Me.Note.HeaderText = "Note"
        Me.Note.Name = "Note"
        Me.Note.ReadOnly = True
        '
        'CallNoteDate
        '
        Me.CallNoteDate.DataPropertyName = "CallNoteDate"
        Me.CallNoteDate.HeaderText = "Date"
        Me.CallNoteDate.Name = "CallNoteDate"
        Me.CallNoteDate.ReadOnly = True
        '
        'LoggingAnalystName
        '
        Me.LoggingAnalystName.DataPropertyName = "LoggingAnalystName"
        Me.LoggingAnalystName.HeaderText = "Analyst Name"
        Me.LoggingAnalystName.Name = "LoggingAnalystName"
        Me.LoggingAnalystName.ReadOnly = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(292, 75)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 14)
        Me.Label15.TabIndex = 41
        Me.Label15.Text = "Note Details:"
        '
        'HistoryTab
        '
        Me.HistoryTab.AllowClose = False
        Me.HistoryTab.AllowCollapse = False
        Me.HistoryTab.AllowDockCenter = False
        Me.HistoryTab.Controls.Add(Me.CallHistoryPnl)
        Me.HistoryTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.HistoryTab.Guid = New System.Guid("b1e50cb8-3bac-4d72-9562-ee7ebef2e130")
        Me.HistoryTab.Location = New System.Drawing.Point(1, 21)
        Me.HistoryTab.Name = "HistoryTab"
        Me.HistoryTab.Size = New System.Drawing.Size(939, 324)
        Me.HistoryTab.TabIndex = 1
        Me.HistoryTab.TabText = "Call History"
        Me.HistoryTab.Text = "TabbedDocument2"
        '
        'CallHistoryPnl
        '
        Me.CallHistoryPnl.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CallHistoryPnl.Controls.Add(Me.MegaDataGridView1)
        Me.CallHistoryPnl.Controls.Add(Me.ToolStrip2)
        Me.CallHistoryPnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CallHistoryPnl.Location = New System.Drawing.Point(0, 0)
        Me.CallHistoryPnl.Name = "CallHistoryPnl"
        Me.CallHistoryPnl.Size = New System.Drawing.Size(939, 324)
        Me.CallHistoryPnl.TabIndex = 0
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.MegaDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaddedCallID, Me.CustomerName, Me.SeverityName, Me.StatusName, Me.CallHeading, Me.CallLoggedDate, Me.CallAnalystName, Me.CallGroupName})
        Me.MegaDataGridView1.DataSource = Me.GetcallsbyCustIDBindingSource
        Me.MegaDataGridView1.Location = New System.Drawing.Point(6, 37)
        Me.MegaDataGridView1.MultiSelect = False
        Me.MegaDataGridView1.Name = "MegaDataGridView1"
        Me.MegaDataGridView1.ReadOnly = True
        Me.MegaDataGridView1.RowHeadersVisible = False
        Me.MegaDataGridView1.RowTemplate.Height = 18
        Me.MegaDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView1.Size = New System.Drawing.Size(911, 271)
        Me.MegaDataGridView1.TabIndex = 12
        '
        'PaddedCallID
        '
        Me.PaddedCallID.DataPropertyName = "PaddedCallID"
        Me.PaddedCallID.HeaderText = "Call ID"
        Me.PaddedCallID.Name = "PaddedCallID"
        Me.PaddedCallID.ReadOnly = True
        '
        'CustomerName
        '
        Me.CustomerName.DataPropertyName = "CustomerName"
        Me.CustomerName.HeaderText = "Customer"
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.ReadOnly = True
        '
        'SeverityName
        '
        Me.SeverityName.DataPropertyName = "SeverityName"
        Me.SeverityName.HeaderText = "Severity"
        Me.SeverityName.Name = "SeverityName"
        Me.SeverityName.ReadOnly = True
        '
        'StatusName
        '
        Me.StatusName.DataPropertyName = "StatusName"
        Me.StatusName.HeaderText = "Status"
        Me.StatusName.Name = "StatusName"
        Me.StatusName.ReadOnly = True
        '
        'CallHeading
        '
        Me.CallHeading.DataPropertyName = "CallHeading"
        Me.CallHeading.HeaderText = "Call Heading"
        Me.CallHeading.Name = "CallHeading"
        Me.CallHeading.ReadOnly = True
        '
        'CallLoggedDate
        '
        Me.CallLoggedDate.DataPropertyName = "CallLoggedDate"
        Me.CallLoggedDate.HeaderText = "Date Logged"
        Me.CallLoggedDate.Name = "CallLoggedDate"
        Me.CallLoggedDate.ReadOnly = True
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
        'GetcallsbyCustIDBindingSource
        '
        Me.GetcallsbyCustIDBindingSource.DataMember = "Get_calls_by_CustID"
        Me.GetcallsbyCustIDBindingSource.DataSource = Me.DsCall
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdOpenCall})
        Me.ToolStrip2.Location = New System.Drawing.Point(6, 9)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(83, 25)
        Me.ToolStrip2.TabIndex = 11
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'cmdOpenCall
        '
        Me.cmdOpenCall.Image = CType(resources.GetObject("cmdOpenCall.Image"), System.Drawing.Image)
        Me.cmdOpenCall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdOpenCall.Name = "cmdOpenCall"
        Me.cmdOpenCall.Size = New System.Drawing.Size(73, 22)
        Me.cmdOpenCall.Text = "Open Call"
        '
        'AttachTab
        '
        Me.AttachTab.AllowClose = False
        Me.AttachTab.AllowCollapse = False
        Me.AttachTab.AllowDockCenter = False
        Me.AttachTab.Controls.Add(Me.InfoPnl)
        Me.AttachTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.AttachTab.Guid = New System.Guid("d1cd54c7-5351-4c5a-8316-6c3072480594")
        Me.AttachTab.Location = New System.Drawing.Point(1, 21)
        Me.AttachTab.Name = "AttachTab"
        Me.AttachTab.Size = New System.Drawing.Size(939, 324)
        Me.AttachTab.TabIndex = 3
        Me.AttachTab.TabText = "Attachments(0)"
        Me.AttachTab.Text = "TabbedDocument2"
        '
        'InfoPnl
        '
        Me.InfoPnl.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.InfoPnl.Controls.Add(Me.AttachGrid)
        Me.InfoPnl.Controls.Add(Me.ToolStrip1)
        Me.InfoPnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InfoPnl.Location = New System.Drawing.Point(0, 0)
        Me.InfoPnl.Name = "InfoPnl"
        Me.InfoPnl.Size = New System.Drawing.Size(939, 324)
        Me.InfoPnl.TabIndex = 0
        '
        'AttachGrid
        '
        Me.AttachGrid.AllowUserToAddRows = False
        Me.AttachGrid.AllowUserToDeleteRows = False
        Me.AttachGrid.AllowUserToOrderColumns = True
        Me.AttachGrid.AllowUserToResizeRows = False
        Me.AttachGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AttachGrid.AutoGenerateColumns = False
        Me.AttachGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.AttachGrid.BackgroundColor = System.Drawing.Color.White
        Me.AttachGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AttachGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AttachGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.AttachGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AttachGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.AttachGrid.DataSource = Me.AttachmentsBindingSource
        Me.AttachGrid.Location = New System.Drawing.Point(6, 38)
        Me.AttachGrid.MultiSelect = False
        Me.AttachGrid.Name = "AttachGrid"
        Me.AttachGrid.ReadOnly = True
        Me.AttachGrid.RowHeadersVisible = False
        Me.AttachGrid.RowTemplate.Height = 18
        Me.AttachGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AttachGrid.Size = New System.Drawing.Size(916, 270)
        Me.AttachGrid.TabIndex = 11
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "AttachName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Attachment"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'AttachmentsBindingSource
        '
        Me.AttachmentsBindingSource.DataMember = "Attachments"
        Me.AttachmentsBindingSource.DataSource = Me.DsCall
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpen, Me.btnAdd, Me.btnDelete})
        Me.ToolStrip1.Location = New System.Drawing.Point(6, 10)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(167, 25)
        Me.ToolStrip1.TabIndex = 10
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnOpen
        '
        Me.btnOpen.Image = CType(resources.GetObject("btnOpen.Image"), System.Drawing.Image)
        Me.btnOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(53, 22)
        Me.btnOpen.Text = "Open"
        '
        'btnAdd
        '
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(46, 22)
        Me.btnAdd.Text = "Add"
        '
        'btnDelete
        '
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(58, 22)
        Me.btnDelete.Text = "Delete"
        '
        'Linktab
        '
        Me.Linktab.AllowClose = False
        Me.Linktab.AllowCollapse = False
        Me.Linktab.AllowDockCenter = False
        Me.Linktab.Controls.Add(Me.pnlLink)
        Me.Linktab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.Linktab.Guid = New System.Guid("6f2786c2-db02-48f8-b9cd-dd2a4931907e")
        Me.Linktab.Location = New System.Drawing.Point(1, 21)
        Me.Linktab.Name = "Linktab"
        Me.Linktab.Size = New System.Drawing.Size(939, 324)
        Me.Linktab.TabIndex = 4
        Me.Linktab.Text = "Links"
        '
        'pnlLink
        '
        Me.pnlLink.BackColor = System.Drawing.Color.White
        Me.pnlLink.Controls.Add(Me.MegaDataGridView2)
        Me.pnlLink.Controls.Add(Me.ToolStrip4)
        Me.pnlLink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLink.Location = New System.Drawing.Point(0, 0)
        Me.pnlLink.Name = "pnlLink"
        Me.pnlLink.Size = New System.Drawing.Size(939, 324)
        Me.pnlLink.TabIndex = 0
        '
        'MegaDataGridView2
        '
        Me.MegaDataGridView2.AllowUserToAddRows = False
        Me.MegaDataGridView2.AllowUserToDeleteRows = False
        Me.MegaDataGridView2.AllowUserToOrderColumns = True
        Me.MegaDataGridView2.AllowUserToResizeRows = False
        Me.MegaDataGridView2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MegaDataGridView2.AutoGenerateColumns = False
        Me.MegaDataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.MegaDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Type, Me.ID, Me.Description})
        Me.MegaDataGridView2.DataSource = Me.LinksBindingSource
        Me.MegaDataGridView2.Location = New System.Drawing.Point(6, 37)
        Me.MegaDataGridView2.MultiSelect = False
        Me.MegaDataGridView2.Name = "MegaDataGridView2"
        Me.MegaDataGridView2.ReadOnly = True
        Me.MegaDataGridView2.RowHeadersVisible = False
        Me.MegaDataGridView2.RowTemplate.Height = 18
        Me.MegaDataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView2.Size = New System.Drawing.Size(923, 275)
        Me.MegaDataGridView2.TabIndex = 12
        '
        'Type
        '
        Me.Type.DataPropertyName = "Type"
        Me.Type.FillWeight = 10.0!
        Me.Type.HeaderText = "Type"
        Me.Type.Name = "Type"
        Me.Type.ReadOnly = True
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        DataGridViewCellStyle4.Format = "000000"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.ID.DefaultCellStyle = DataGridViewCellStyle4
        Me.ID.FillWeight = 10.0!
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'Description
        '
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
        '
        'LinksBindingSource
        '
        Me.LinksBindingSource.DataMember = "Links"
        Me.LinksBindingSource.DataSource = Me.DsCall
        '
        'ToolStrip4
        '
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpenLink, Me.btnAddLink, Me.btnDeleteLink})
        Me.ToolStrip4.Location = New System.Drawing.Point(6, 9)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(179, 25)
        Me.ToolStrip4.TabIndex = 11
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'btnOpenLink
        '
        Me.btnOpenLink.Image = CType(resources.GetObject("btnOpenLink.Image"), System.Drawing.Image)
        Me.btnOpenLink.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnOpenLink.Name = "btnOpenLink"
        Me.btnOpenLink.Size = New System.Drawing.Size(53, 22)
        Me.btnOpenLink.Text = "Open"
        '
        'btnAddLink
        '
        Me.btnAddLink.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLinkCall, Me.mnuLinkCustomer, Me.mnuLinkKB})
        Me.btnAddLink.Image = CType(resources.GetObject("btnAddLink.Image"), System.Drawing.Image)
        Me.btnAddLink.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddLink.Name = "btnAddLink"
        Me.btnAddLink.Size = New System.Drawing.Size(58, 22)
        Me.btnAddLink.Text = "Add"
        '
        'mnuLinkCall
        '
        Me.mnuLinkCall.Name = "mnuLinkCall"
        Me.mnuLinkCall.Size = New System.Drawing.Size(131, 22)
        Me.mnuLinkCall.Text = "Call"
        '
        'mnuLinkCustomer
        '
        Me.mnuLinkCustomer.Name = "mnuLinkCustomer"
        Me.mnuLinkCustomer.Size = New System.Drawing.Size(131, 22)
        Me.mnuLinkCustomer.Text = "Customer"
        '
        'mnuLinkKB
        '
        Me.mnuLinkKB.Name = "mnuLinkKB"
        Me.mnuLinkKB.Size = New System.Drawing.Size(131, 22)
        Me.mnuLinkKB.Text = "KB Article"
        '
        'btnDeleteLink
        '
        Me.btnDeleteLink.Image = CType(resources.GetObject("btnDeleteLink.Image"), System.Drawing.Image)
        Me.btnDeleteLink.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteLink.Name = "btnDeleteLink"
        Me.btnDeleteLink.Size = New System.Drawing.Size(58, 22)
        Me.btnDeleteLink.Text = "Delete"
        '
        'SandDockManager1
        '
        Me.SandDockManager1.DockSystemContainer = Me.pnlTabs
        Me.SandDockManager1.OwnerForm = Nothing
        '
        'pnlTabs
        '
        Me.pnlTabs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTabs.Controls.Add(DocumentContainer1)
        Me.pnlTabs.Location = New System.Drawing.Point(1, 373)
        Me.pnlTabs.Name = "pnlTabs"
        Me.pnlTabs.Size = New System.Drawing.Size(941, 346)
        Me.pnlTabs.TabIndex = 8
        '
        'CallBindingSource
        '
        Me.CallBindingSource.DataMember = "GetCall"
        Me.CallBindingSource.DataSource = Me.DsCall
        '
        'IssuesBindingSource
        '
        Me.IssuesBindingSource.DataMember = "Get_Issues"
        Me.IssuesBindingSource.DataSource = Me.DsCall
        '
        'IssueGroupsBindingSource
        '
        Me.IssueGroupsBindingSource.DataMember = "Get_IssueGroups"
        Me.IssueGroupsBindingSource.DataSource = Me.DsCall
        '
        'ContactsBindingSource
        '
        Me.ContactsBindingSource.DataMember = "Contacts"
        Me.ContactsBindingSource.DataSource = Me.DsCall
        '
        'CallToolstrip
        '
        Me.CallToolstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdSaveCall, Me.cmdSaveClose, Me.btnEditCall, Me.cmdCloseCall, Me.mnuReassign, Me.cmdCustomer, Me.btnPrintPreview, Me.cmdReopenCall, Me.cmdCancel})
        Me.CallToolstrip.Location = New System.Drawing.Point(0, 0)
        Me.CallToolstrip.Name = "CallToolstrip"
        Me.CallToolstrip.Size = New System.Drawing.Size(943, 25)
        Me.CallToolstrip.TabIndex = 5
        Me.CallToolstrip.Text = "ToolStrip1"
        '
        'cmdSaveCall
        '
        Me.cmdSaveCall.Image = CType(resources.GetObject("cmdSaveCall.Image"), System.Drawing.Image)
        Me.cmdSaveCall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSaveCall.Name = "cmdSaveCall"
        Me.cmdSaveCall.Size = New System.Drawing.Size(51, 22)
        Me.cmdSaveCall.Text = "Save"
        '
        'cmdSaveClose
        '
        Me.cmdSaveClose.Image = CType(resources.GetObject("cmdSaveClose.Image"), System.Drawing.Image)
        Me.cmdSaveClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdSaveClose.Name = "cmdSaveClose"
        Me.cmdSaveClose.Size = New System.Drawing.Size(101, 22)
        Me.cmdSaveClose.Text = "Save and Close"
        '
        'btnEditCall
        '
        Me.btnEditCall.Image = CType(resources.GetObject("btnEditCall.Image"), System.Drawing.Image)
        Me.btnEditCall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditCall.Name = "btnEditCall"
        Me.btnEditCall.Size = New System.Drawing.Size(65, 22)
        Me.btnEditCall.Text = "Edit Call"
        '
        'cmdCloseCall
        '
        Me.cmdCloseCall.Image = CType(resources.GetObject("cmdCloseCall.Image"), System.Drawing.Image)
        Me.cmdCloseCall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCloseCall.Name = "cmdCloseCall"
        Me.cmdCloseCall.Size = New System.Drawing.Size(73, 22)
        Me.cmdCloseCall.Text = "Close Call"
        '
        'mnuReassign
        '
        Me.mnuReassign.Image = CType(resources.GetObject("mnuReassign.Image"), System.Drawing.Image)
        Me.mnuReassign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuReassign.Name = "mnuReassign"
        Me.mnuReassign.Size = New System.Drawing.Size(99, 22)
        Me.mnuReassign.Text = "Reassign Call"
        '
        'cmdCustomer
        '
        Me.cmdCustomer.Image = CType(resources.GetObject("cmdCustomer.Image"), System.Drawing.Image)
        Me.cmdCustomer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCustomer.Name = "cmdCustomer"
        Me.cmdCustomer.Size = New System.Drawing.Size(96, 22)
        Me.cmdCustomer.Text = "Find Customer"
        '
        'btnPrintPreview
        '
        Me.btnPrintPreview.Image = CType(resources.GetObject("btnPrintPreview.Image"), System.Drawing.Image)
        Me.btnPrintPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrintPreview.Name = "btnPrintPreview"
        Me.btnPrintPreview.Size = New System.Drawing.Size(90, 22)
        Me.btnPrintPreview.Text = "Print Preview"
        Me.btnPrintPreview.Visible = False
        '
        'cmdReopenCall
        '
        Me.cmdReopenCall.Image = CType(resources.GetObject("cmdReopenCall.Image"), System.Drawing.Image)
        Me.cmdReopenCall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdReopenCall.Name = "cmdReopenCall"
        Me.cmdReopenCall.Size = New System.Drawing.Size(88, 22)
        Me.cmdReopenCall.Text = "Re-open Call"
        '
        'cmdCancel
        '
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(59, 22)
        Me.cmdCancel.Text = "Cancel"
        '
        'Savecmd
        '
        Me.Savecmd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Savecmd.Image = CType(resources.GetObject("Savecmd.Image"), System.Drawing.Image)
        Me.Savecmd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Savecmd.Name = "Savecmd"
        Me.Savecmd.Size = New System.Drawing.Size(23, 22)
        Me.Savecmd.Text = "ToolStripButton3"
        '
        'mnuReassign2
        '
        Me.mnuReassign2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.mnuReassign2.Image = CType(resources.GetObject("mnuReassign2.Image"), System.Drawing.Image)
        Me.mnuReassign2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuReassign2.Name = "mnuReassign2"
        Me.mnuReassign2.Size = New System.Drawing.Size(83, 22)
        Me.mnuReassign2.Text = "Reassign Call"
        '
        'cmdCloseCall1
        '
        Me.cmdCloseCall1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.cmdCloseCall1.Image = CType(resources.GetObject("cmdCloseCall1.Image"), System.Drawing.Image)
        Me.cmdCloseCall1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCloseCall1.Name = "cmdCloseCall1"
        Me.cmdCloseCall1.Size = New System.Drawing.Size(57, 22)
        Me.cmdCloseCall1.Text = "Close Call"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Notes
        '
        Me.Notes.DataPropertyName = "Notes"
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        Me.Notes.Width = 777
        '
        'Time
        '
        Me.Time.DataPropertyName = "Time"
        Me.Time.HeaderText = "Time"
        Me.Time.Name = "Time"
        Me.Time.Width = 777
        '
        'CustomerTableAdapter
        '
        Me.CustomerTableAdapter.ClearBeforeFill = True
        '
        'ContactsTableAdapter
        '
        Me.ContactsTableAdapter.ClearBeforeFill = True
        '
        'GetCallTableAdapter
        '
        Me.GetCallTableAdapter.ClearBeforeFill = True
        '
        'GetCallNotesTableAdapter
        '
        Me.GetCallNotesTableAdapter.ClearBeforeFill = True
        '
        'Get_IssueGroupsTableAdapter
        '
        Me.Get_IssueGroupsTableAdapter.ClearBeforeFill = True
        '
        'Get_IssuesTableAdapter
        '
        Me.Get_IssuesTableAdapter.ClearBeforeFill = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'DSCustom
        '
        Me.DSCustom.DataSetName = "DSCustom"
        Me.DSCustom.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomMainBindingSource
        '
        Me.CustomMainBindingSource.DataMember = "CustomMain"
        Me.CustomMainBindingSource.DataSource = Me.DSCustom
        '
        'CustomMainTableAdapter
        '
        Me.CustomMainTableAdapter.ClearBeforeFill = True
        '
        'CustomDetailBindingSource
        '
        Me.CustomDetailBindingSource.DataMember = "CustomDetail"
        Me.CustomDetailBindingSource.DataSource = Me.DSCustom
        '
        'CustomDetailTableAdapter
        '
        Me.CustomDetailTableAdapter.ClearBeforeFill = True
        '
        'CallgroupsTableAdapter
        '
        Me.CallgroupsTableAdapter.ClearBeforeFill = True
        '
        'CallUsersTableAdapter
        '
        Me.CallUsersTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.pnlMainDetails)
        Me.Panel1.Controls.Add(Me.pnlTabs)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(943, 719)
        Me.Panel1.TabIndex = 6
        '
        'pnlMainDetails
        '
        Me.pnlMainDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMainDetails.Controls.Add(Me.grpCallMain)
        Me.pnlMainDetails.Controls.Add(Me.GroupBox6)
        Me.pnlMainDetails.Location = New System.Drawing.Point(3, 3)
        Me.pnlMainDetails.Name = "pnlMainDetails"
        Me.pnlMainDetails.Size = New System.Drawing.Size(938, 364)
        Me.pnlMainDetails.TabIndex = 9
        '
        'grpCallMain
        '
        Me.grpCallMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCallMain.Controls.Add(Me.txtCloseAnalyst)
        Me.grpCallMain.Controls.Add(Me.Label28)
        Me.grpCallMain.Controls.Add(Me.txtCloseGroup)
        Me.grpCallMain.Controls.Add(Me.Label27)
        Me.grpCallMain.Controls.Add(Me.txtCloseDate)
        Me.grpCallMain.Controls.Add(Me.Label26)
        Me.grpCallMain.Controls.Add(Me.lblCustID)
        Me.grpCallMain.Controls.Add(Me.Label3)
        Me.grpCallMain.Controls.Add(Me.lblCustomer)
        Me.grpCallMain.Controls.Add(Me.Label22)
        Me.grpCallMain.Controls.Add(Me.Label13)
        Me.grpCallMain.Controls.Add(Me.CallID_lbl)
        Me.grpCallMain.Controls.Add(Me.lblClosure)
        Me.grpCallMain.Controls.Add(Me.txtCallClosureNotes)
        Me.grpCallMain.Controls.Add(Me.Label21)
        Me.grpCallMain.Controls.Add(Me.Label20)
        Me.grpCallMain.Controls.Add(Me.cboIssue)
        Me.grpCallMain.Controls.Add(Me.cboIssueGroup)
        Me.grpCallMain.Controls.Add(Me.Label12)
        Me.grpCallMain.Controls.Add(Me.txtCallDescription)
        Me.grpCallMain.Controls.Add(Me.txtCallHeading)
        Me.grpCallMain.Controls.Add(Me.lblCallHeading)
        Me.grpCallMain.Location = New System.Drawing.Point(5, 4)
        Me.grpCallMain.Name = "grpCallMain"
        Me.grpCallMain.Size = New System.Drawing.Size(468, 357)
        Me.grpCallMain.TabIndex = 35
        Me.grpCallMain.TabStop = False
        '
        'txtCloseAnalyst
        '
        Me.txtCloseAnalyst.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtCloseAnalyst.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CallClosureAnalystName", True))
        Me.txtCloseAnalyst.Location = New System.Drawing.Point(164, 323)
        Me.txtCloseAnalyst.Name = "txtCloseAnalyst"
        Me.txtCloseAnalyst.ReadOnly = True
        Me.txtCloseAnalyst.Size = New System.Drawing.Size(138, 20)
        Me.txtCloseAnalyst.TabIndex = 6
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(161, 306)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 14)
        Me.Label28.TabIndex = 53
        Me.Label28.Text = "Closure Analyst:"
        '
        'txtCloseGroup
        '
        Me.txtCloseGroup.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtCloseGroup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CallClosureGroupName", True))
        Me.txtCloseGroup.Location = New System.Drawing.Point(308, 323)
        Me.txtCloseGroup.Name = "txtCloseGroup"
        Me.txtCloseGroup.ReadOnly = True
        Me.txtCloseGroup.Size = New System.Drawing.Size(137, 20)
        Me.txtCloseGroup.TabIndex = 7
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(305, 306)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 14)
        Me.Label27.TabIndex = 51
        Me.Label27.Text = "Closure Group:"
        '
        'txtCloseDate
        '
        Me.txtCloseDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCloseDate.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtCloseDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CallClosureDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "g"))
        Me.txtCloseDate.Location = New System.Drawing.Point(22, 323)
        Me.txtCloseDate.Name = "txtCloseDate"
        Me.txtCloseDate.ReadOnly = True
        Me.txtCloseDate.Size = New System.Drawing.Size(136, 20)
        Me.txtCloseDate.TabIndex = 5
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(22, 306)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 14)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "Closure Date:"
        '
        'lblCustID
        '
        Me.lblCustID.AutoSize = True
        Me.lblCustID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CustomerID", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "000000"))
        Me.lblCustID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustID.Location = New System.Drawing.Point(183, 19)
        Me.lblCustID.Name = "lblCustID"
        Me.lblCustID.Size = New System.Drawing.Size(35, 14)
        Me.lblCustID.TabIndex = 48
        Me.lblCustID.Text = "CusID"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(109, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 14)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Customer ID:"
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CustomerName", True))
        Me.lblCustomer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(333, 19)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(29, 14)
        Me.lblCustomer.TabIndex = 46
        Me.lblCustomer.Text = "Cust"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label22.Location = New System.Drawing.Point(242, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 14)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "Customer Name:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label13.Location = New System.Drawing.Point(21, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 14)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "Call ID:"
        '
        'CallID_lbl
        '
        Me.CallID_lbl.AutoSize = True
        Me.CallID_lbl.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "PaddedCallID", True))
        Me.CallID_lbl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CallID_lbl.Location = New System.Drawing.Point(66, 19)
        Me.CallID_lbl.Name = "CallID_lbl"
        Me.CallID_lbl.Size = New System.Drawing.Size(16, 14)
        Me.CallID_lbl.TabIndex = 43
        Me.CallID_lbl.Text = "ID"
        '
        'lblClosure
        '
        Me.lblClosure.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblClosure.AutoSize = True
        Me.lblClosure.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClosure.Location = New System.Drawing.Point(22, 208)
        Me.lblClosure.Name = "lblClosure"
        Me.lblClosure.Size = New System.Drawing.Size(98, 14)
        Me.lblClosure.TabIndex = 42
        Me.lblClosure.Text = "Call Closure Notes:"
        '
        'txtCallClosureNotes
        '
        Me.txtCallClosureNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCallClosureNotes.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtCallClosureNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CallClosureNotes", True))
        Me.txtCallClosureNotes.Location = New System.Drawing.Point(22, 225)
        Me.txtCallClosureNotes.MaxLength = 1000
        Me.txtCallClosureNotes.Multiline = True
        Me.txtCallClosureNotes.Name = "txtCallClosureNotes"
        Me.txtCallClosureNotes.ReadOnly = True
        Me.txtCallClosureNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCallClosureNotes.Size = New System.Drawing.Size(433, 74)
        Me.txtCallClosureNotes.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(259, 189)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 14)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Issue:"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(19, 189)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(69, 14)
        Me.Label20.TabIndex = 39
        Me.Label20.Text = "Issue Group:"
        '
        'cboIssue
        '
        Me.cboIssue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboIssue.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CallBindingSource, "IssueID", True))
        Me.cboIssue.DataSource = Me.GetIssueGroupsGetIssuesBindingSource1
        Me.cboIssue.DisplayMember = "issueName"
        Me.cboIssue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIssue.FormattingEnabled = True
        Me.cboIssue.Location = New System.Drawing.Point(301, 186)
        Me.cboIssue.Name = "cboIssue"
        Me.cboIssue.Size = New System.Drawing.Size(154, 22)
        Me.cboIssue.TabIndex = 3
        Me.cboIssue.ValueMember = "IssueID"
        '
        'GetIssueGroupsGetIssuesBindingSource1
        '
        Me.GetIssueGroupsGetIssuesBindingSource1.DataMember = "Get_IssueGroups_Get_Issues"
        Me.GetIssueGroupsGetIssuesBindingSource1.DataSource = Me.IssueGroupsBindingSource
        '
        'cboIssueGroup
        '
        Me.cboIssueGroup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboIssueGroup.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CallBindingSource, "IssueGroupID", True))
        Me.cboIssueGroup.DataSource = Me.IssueGroupsBindingSource
        Me.cboIssueGroup.DisplayMember = "IssueGroupName"
        Me.cboIssueGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIssueGroup.FormattingEnabled = True
        Me.cboIssueGroup.Location = New System.Drawing.Point(94, 186)
        Me.cboIssueGroup.Name = "cboIssueGroup"
        Me.cboIssueGroup.Size = New System.Drawing.Size(154, 22)
        Me.cboIssueGroup.TabIndex = 2
        Me.cboIssueGroup.ValueMember = "IssueGroupID"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(19, 82)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 14)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Call Description:"
        '
        'txtCallDescription
        '
        Me.txtCallDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCallDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CallDesc", True))
        Me.txtCallDescription.Location = New System.Drawing.Point(22, 102)
        Me.txtCallDescription.MaxLength = 1000
        Me.txtCallDescription.Multiline = True
        Me.txtCallDescription.Name = "txtCallDescription"
        Me.txtCallDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCallDescription.Size = New System.Drawing.Size(433, 78)
        Me.txtCallDescription.TabIndex = 1
        '
        'txtCallHeading
        '
        Me.txtCallHeading.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCallHeading.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CallHeading", True))
        Me.txtCallHeading.Location = New System.Drawing.Point(22, 58)
        Me.txtCallHeading.MaxLength = 200
        Me.txtCallHeading.Name = "txtCallHeading"
        Me.txtCallHeading.Size = New System.Drawing.Size(433, 20)
        Me.txtCallHeading.TabIndex = 0
        '
        'lblCallHeading
        '
        Me.lblCallHeading.AutoSize = True
        Me.lblCallHeading.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCallHeading.Location = New System.Drawing.Point(21, 41)
        Me.lblCallHeading.Name = "lblCallHeading"
        Me.lblCallHeading.Size = New System.Drawing.Size(69, 14)
        Me.lblCallHeading.TabIndex = 33
        Me.lblCallHeading.Text = "Call Heading:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.GroupBox3)
        Me.GroupBox6.Controls.Add(Me.GroupBox1)
        Me.GroupBox6.Controls.Add(Me.GroupBox5)
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Location = New System.Drawing.Point(479, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(449, 357)
        Me.GroupBox6.TabIndex = 34
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Call Details:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.CustomFieldPanel1)
        Me.GroupBox3.Location = New System.Drawing.Point(218, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(224, 161)
        Me.GroupBox3.TabIndex = 38
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Further Information:"
        '
        'CustomFieldPanel1
        '
        Me.CustomFieldPanel1.Location = New System.Drawing.Point(6, 17)
        Me.CustomFieldPanel1.Name = "CustomFieldPanel1"
        Me.CustomFieldPanel1.Size = New System.Drawing.Size(212, 138)
        Me.CustomFieldPanel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtContactEmail)
        Me.GroupBox1.Controls.Add(Me.txtContactMobile)
        Me.GroupBox1.Controls.Add(Me.cboContacts)
        Me.GroupBox1.Controls.Add(Me.txtContactPhone)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(207, 161)
        Me.GroupBox1.TabIndex = 37
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Contact Information:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 103)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 14)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Email:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 14)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Mobile:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 14)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Phone:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 14)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Contact:"
        '
        'txtContactEmail
        '
        Me.txtContactEmail.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtContactEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Email", True))
        Me.txtContactEmail.Location = New System.Drawing.Point(65, 100)
        Me.txtContactEmail.MaxLength = 50
        Me.txtContactEmail.Name = "txtContactEmail"
        Me.txtContactEmail.ReadOnly = True
        Me.txtContactEmail.Size = New System.Drawing.Size(130, 20)
        Me.txtContactEmail.TabIndex = 4
        '
        'txtContactMobile
        '
        Me.txtContactMobile.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtContactMobile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Mobile", True))
        Me.txtContactMobile.Location = New System.Drawing.Point(65, 74)
        Me.txtContactMobile.MaxLength = 50
        Me.txtContactMobile.Name = "txtContactMobile"
        Me.txtContactMobile.ReadOnly = True
        Me.txtContactMobile.Size = New System.Drawing.Size(130, 20)
        Me.txtContactMobile.TabIndex = 3
        '
        'cboContacts
        '
        Me.cboContacts.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CallBindingSource, "ContactID", True))
        Me.cboContacts.DataSource = Me.ContactsBindingSource
        Me.cboContacts.DisplayMember = "ContactName"
        Me.cboContacts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContacts.FormattingEnabled = True
        Me.cboContacts.Location = New System.Drawing.Point(65, 19)
        Me.cboContacts.Name = "cboContacts"
        Me.cboContacts.Size = New System.Drawing.Size(130, 22)
        Me.cboContacts.TabIndex = 2
        Me.cboContacts.ValueMember = "ContactID"
        '
        'txtContactPhone
        '
        Me.txtContactPhone.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtContactPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ContactsBindingSource, "Phone", True))
        Me.txtContactPhone.Location = New System.Drawing.Point(65, 47)
        Me.txtContactPhone.MaxLength = 50
        Me.txtContactPhone.Name = "txtContactPhone"
        Me.txtContactPhone.ReadOnly = True
        Me.txtContactPhone.Size = New System.Drawing.Size(130, 20)
        Me.txtContactPhone.TabIndex = 1
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtSLABreached)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.txtElapsed)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.txtSLA_ID)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.txtHours)
        Me.GroupBox5.Controls.Add(Me.txtAnalystName)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.txtGroupName)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Location = New System.Drawing.Point(219, 186)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(223, 163)
        Me.GroupBox5.TabIndex = 24
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Assignment Details:"
        '
        'txtSLABreached
        '
        Me.txtSLABreached.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtSLABreached.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "SLABreached", True))
        Me.txtSLABreached.Location = New System.Drawing.Point(72, 129)
        Me.txtSLABreached.Name = "txtSLABreached"
        Me.txtSLABreached.ReadOnly = True
        Me.txtSLABreached.Size = New System.Drawing.Size(138, 20)
        Me.txtSLABreached.TabIndex = 21
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(12, 103)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 14)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "Elapsed:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(12, 129)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 14)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "Breached:"
        '
        'txtElapsed
        '
        Me.txtElapsed.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtElapsed.Location = New System.Drawing.Point(72, 103)
        Me.txtElapsed.Name = "txtElapsed"
        Me.txtElapsed.ReadOnly = True
        Me.txtElapsed.Size = New System.Drawing.Size(136, 20)
        Me.txtElapsed.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(108, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 14)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "SLA ID:"
        '
        'txtSLA_ID
        '
        Me.txtSLA_ID.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtSLA_ID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "SLA_ID", True))
        Me.txtSLA_ID.Location = New System.Drawing.Point(157, 77)
        Me.txtSLA_ID.Name = "txtSLA_ID"
        Me.txtSLA_ID.ReadOnly = True
        Me.txtSLA_ID.Size = New System.Drawing.Size(51, 20)
        Me.txtSLA_ID.TabIndex = 14
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.DsCall
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 80)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(39, 14)
        Me.Label23.TabIndex = 13
        Me.Label23.Text = "Hours:"
        '
        'txtHours
        '
        Me.txtHours.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtHours.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "SLAHours", True))
        Me.txtHours.Location = New System.Drawing.Point(72, 77)
        Me.txtHours.Name = "txtHours"
        Me.txtHours.ReadOnly = True
        Me.txtHours.Size = New System.Drawing.Size(30, 20)
        Me.txtHours.TabIndex = 12
        '
        'txtAnalystName
        '
        Me.txtAnalystName.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtAnalystName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CallAnalystName", True))
        Me.txtAnalystName.Location = New System.Drawing.Point(72, 47)
        Me.txtAnalystName.Name = "txtAnalystName"
        Me.txtAnalystName.ReadOnly = True
        Me.txtAnalystName.Size = New System.Drawing.Size(136, 20)
        Me.txtAnalystName.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 14)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Analyst:"
        '
        'txtGroupName
        '
        Me.txtGroupName.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.txtGroupName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CallGroupName", True))
        Me.txtGroupName.Location = New System.Drawing.Point(72, 21)
        Me.txtGroupName.Name = "txtGroupName"
        Me.txtGroupName.ReadOnly = True
        Me.txtGroupName.Size = New System.Drawing.Size(136, 20)
        Me.txtGroupName.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 14)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Group:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.cboStatus)
        Me.GroupBox4.Controls.Add(Me.LoggingAnalystID_txt)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.cboPriority)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.LogDate_txt)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 186)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(207, 163)
        Me.GroupBox4.TabIndex = 23
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Logging Details:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CallLoggingGroupName", True))
        Me.TextBox1.Location = New System.Drawing.Point(65, 21)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(129, 20)
        Me.TextBox1.TabIndex = 13
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 14)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Group:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 14)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Status:"
        '
        'cboStatus
        '
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CallBindingSource, "StatusID", True))
        Me.cboStatus.DataSource = Me.StatusBindingSource
        Me.cboStatus.DisplayMember = "StatusName"
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Location = New System.Drawing.Point(65, 98)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(129, 22)
        Me.cboStatus.TabIndex = 10
        Me.cboStatus.ValueMember = "StatusID"
        '
        'StatusBindingSource
        '
        Me.StatusBindingSource.DataMember = "Status"
        Me.StatusBindingSource.DataSource = Me.DsCall
        '
        'LoggingAnalystID_txt
        '
        Me.LoggingAnalystID_txt.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LoggingAnalystID_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "LoggingAnalystName", True))
        Me.LoggingAnalystID_txt.Location = New System.Drawing.Point(65, 46)
        Me.LoggingAnalystID_txt.Name = "LoggingAnalystID_txt"
        Me.LoggingAnalystID_txt.ReadOnly = True
        Me.LoggingAnalystID_txt.Size = New System.Drawing.Size(129, 20)
        Me.LoggingAnalystID_txt.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 14)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Date:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 132)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 14)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Severity:"
        '
        'cboPriority
        '
        Me.cboPriority.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CallBindingSource, "SeverityID", True))
        Me.cboPriority.DataSource = Me.GetSeveritiesAllBindingSource
        Me.cboPriority.DisplayMember = "Severity_Name"
        Me.cboPriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPriority.FormattingEnabled = True
        Me.cboPriority.Location = New System.Drawing.Point(65, 126)
        Me.cboPriority.Name = "cboPriority"
        Me.cboPriority.Size = New System.Drawing.Size(129, 22)
        Me.cboPriority.TabIndex = 8
        Me.cboPriority.ValueMember = "Severity_ID"
        '
        'GetSeveritiesAllBindingSource
        '
        Me.GetSeveritiesAllBindingSource.DataMember = "Get_Severities_All"
        Me.GetSeveritiesAllBindingSource.DataSource = Me.DsCall
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 14)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Analyst:"
        '
        'LogDate_txt
        '
        Me.LogDate_txt.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.LogDate_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CallBindingSource, "CallLoggedDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "g"))
        Me.LogDate_txt.Location = New System.Drawing.Point(65, 72)
        Me.LogDate_txt.Name = "LogDate_txt"
        Me.LogDate_txt.ReadOnly = True
        Me.LogDate_txt.Size = New System.Drawing.Size(129, 20)
        Me.LogDate_txt.TabIndex = 1
        '
        'StatusTableAdapter
        '
        Me.StatusTableAdapter.ClearBeforeFill = True
        '
        'Get_calls_by_CustIDTableAdapter
        '
        Me.Get_calls_by_CustIDTableAdapter.ClearBeforeFill = True
        '
        'Attachname
        '
        Me.Attachname.DataPropertyName = "Attachname"
        Me.Attachname.HeaderText = "Attachment"
        Me.Attachname.Name = "Attachname"
        Me.Attachname.ReadOnly = True
        Me.Attachname.Width = 914
        '
        'GetHoursBindingSource
        '
        Me.GetHoursBindingSource.DataMember = "Get_Hours"
        Me.GetHoursBindingSource.DataSource = Me.DsCall
        '
        'Get_HoursTableAdapter
        '
        Me.Get_HoursTableAdapter.ClearBeforeFill = True
        '
        'Get_Severities_AllTableAdapter
        '
        Me.Get_Severities_AllTableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'LinksTableAdapter
        '
        Me.LinksTableAdapter.ClearBeforeFill = True
        '
        'AttachmentsTableAdapter
        '
        Me.AttachmentsTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "AttachName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "AttachName"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'GetIssueGroupsGetIssuesBindingSource
        '
        Me.GetIssueGroupsGetIssuesBindingSource.DataMember = "Get_IssueGroups_Get_Issues"
        Me.GetIssueGroupsGetIssuesBindingSource.DataSource = Me.IssueGroupsBindingSource
        '
        'CallUsersBindingSource
        '
        Me.CallUsersBindingSource.DataMember = "CallUsers"
        Me.CallUsersBindingSource.DataSource = Me.DsCall
        '
        'ContCall
        '
        Me.AllowKeyboardFocus = True
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CallToolstrip)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ContCall"
        Me.Size = New System.Drawing.Size(943, 744)
        Me.TabImage = CType(resources.GetObject("$this.TabImage"), System.Drawing.Image)
        DocumentContainer1.ResumeLayout(False)
        Me.CallNotesTab.ResumeLayout(False)
        Me.CallDets_Pnl.ResumeLayout(False)
        Me.CallDets_Pnl.PerformLayout()
        CType(Me.CallNotesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCall, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        CType(Me.DataGrid_calls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HistoryTab.ResumeLayout(False)
        Me.CallHistoryPnl.ResumeLayout(False)
        Me.CallHistoryPnl.PerformLayout()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetcallsbyCustIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.AttachTab.ResumeLayout(False)
        Me.InfoPnl.ResumeLayout(False)
        Me.InfoPnl.PerformLayout()
        CType(Me.AttachGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttachmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Linktab.ResumeLayout(False)
        Me.pnlLink.ResumeLayout(False)
        Me.pnlLink.PerformLayout()
        CType(Me.MegaDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.pnlTabs.ResumeLayout(False)
        CType(Me.CallBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IssuesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IssueGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CallToolstrip.ResumeLayout(False)
        Me.CallToolstrip.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.pnlMainDetails.ResumeLayout(False)
        Me.grpCallMain.ResumeLayout(False)
        Me.grpCallMain.PerformLayout()
        CType(Me.GetIssueGroupsGetIssuesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.StatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSeveritiesAllBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetHoursBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetIssueGroupsGetIssuesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CallUsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
