Partial Class ContCustomer
    Inherits TD.SandDock.UserTabbedDocument

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContCustomer))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DocumentContainer1 As TD.SandDock.DocumentContainer
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ContDetsTab = New TD.SandDock.TabbedDocument()
        Me.ContDets_Pnl = New System.Windows.Forms.Panel()
        Me.ContactsGrid = New LorriLix.MegaDataGridView()
        Me.CGridContactName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsCustomer1 = New LorriLix.DSCustomer()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.btnAddContact = New System.Windows.Forms.ToolStripButton()
        Me.btnEditContact = New System.Windows.Forms.ToolStripButton()
        Me.btnDeleteContact = New System.Windows.Forms.ToolStripButton()
        Me.ProductsTab = New TD.SandDock.TabbedDocument()
        Me.CustHard_Pnl = New System.Windows.Forms.Panel()
        Me.MegaDataGridView2 = New LorriLix.MegaDataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetProdGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSProducts = New LorriLix.DSProducts()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnAddProduct = New System.Windows.Forms.ToolStripButton()
        Me.btnDeleteProduct = New System.Windows.Forms.ToolStripButton()
        Me.MegaDataGridView1 = New LorriLix.MegaDataGridView()
        Me.ProdDetailName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetProductsbyCustIdProdGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CallHistoryTab = New TD.SandDock.TabbedDocument()
        Me.CallHistoryPnl = New System.Windows.Forms.Panel()
        Me.MegaDataGridView3 = New LorriLix.MegaDataGridView()
        Me.PaddedCallID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SeverityName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallHeading = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallLoggedDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallAnalystName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallGroupName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetcallsbyCustIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.cmdOpenCall = New System.Windows.Forms.ToolStripButton()
        Me.AttachTab = New TD.SandDock.TabbedDocument()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MegaDataGridView5 = New LorriLix.MegaDataGridView()
        Me.AttachName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AttachmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip()
        Me.btnOpen = New System.Windows.Forms.ToolStripButton()
        Me.btnAdd = New System.Windows.Forms.ToolStripButton()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.LinkTab = New TD.SandDock.TabbedDocument()
        Me.pnlLink = New System.Windows.Forms.Panel()
        Me.MegaDataGridView4 = New LorriLix.MegaDataGridView()
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
        Me.btnOpenLink = New System.Windows.Forms.ToolStripButton()
        Me.btnAddLink = New System.Windows.Forms.ToolStripSplitButton()
        Me.mnuLinkCall = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLinkCustomer = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLinkKB = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDeleteLink = New System.Windows.Forms.ToolStripButton()
        Me.EmailTab = New TD.SandDock.TabbedDocument()
        Me.pnlEmails = New System.Windows.Forms.Panel()
        Me.ToolStrip7 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripOpenEmail = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripNewEmail = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDeleteEmail = New System.Windows.Forms.ToolStripButton()
        Me.MegaDataGridView6 = New LorriLix.MegaDataGridView()
        Me.DateSent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GetEmailByCustIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSEmails = New LorriLix.DSEmails()
        Me.SandDockManager1 = New TD.SandDock.SandDockManager()
        Me.pnlTabs = New System.Windows.Forms.Panel()
        Me.GetSLAsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSSLAConfig = New LorriLix.DSSLAConfig()
        Me.CustID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Savecmd = New System.Windows.Forms.ToolStripButton()
        Me.btnSaveClose = New System.Windows.Forms.ToolStripButton()
        Me.btnEditCustomer = New System.Windows.Forms.ToolStripButton()
        Me.cmdCancel = New System.Windows.Forms.ToolStripButton()
        Me.btnCreateCall = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDeleteCustomer = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripUnDeleteCustomer = New System.Windows.Forms.ToolStripButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GetSLAsTableAdapter = New LorriLix.DSSLAConfigTableAdapters.GetSLAsTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GrpAddtional = New System.Windows.Forms.GroupBox()
        Me.CustomFieldPanel1 = New LorriLix.CustomFieldPanel()
        Me.GrpCustomer = New System.Windows.Forms.GroupBox()
        Me.lblCustomerDeleted = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Web_txt = New System.Windows.Forms.TextBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Manager_txt = New System.Windows.Forms.TextBox()
        Me.cmdCopyAddress = New System.Windows.Forms.Button()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CustGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbSLA = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Address5_txt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Address4_txt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Address3_txt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Address2_txt = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Address1_txt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Email_txt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Fax_txt = New System.Windows.Forms.TextBox()
        Me.CustID_txt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Phone_txt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Customer_txt = New System.Windows.Forms.TextBox()
        Me.Get_ProdGroupsTableAdapter = New LorriLix.DSProductsTableAdapters.Get_ProdGroupsTableAdapter()
        Me.GetProductsbyCustIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetCustomerTableAdapter1 = New LorriLix.DSCustomerTableAdapters.GetCustomerTableAdapter()
        Me.Get_Contacts_by_CustomerIDTableAdapter1 = New LorriLix.DSCustomerTableAdapters.Get_Contacts_by_CustomerIDTableAdapter()
        Me.CustGroupsTableAdapter = New LorriLix.DSCustomerTableAdapters.CustGroupsTableAdapter()
        Me.Get_Products_by_CustIDTableAdapter = New LorriLix.DSCustomerTableAdapters.Get_Products_by_CustIDTableAdapter()
        Me.Get_Products_by_CustId_ProdGroupTableAdapter = New LorriLix.DSCustomerTableAdapters.Get_Products_by_CustId_ProdGroupTableAdapter()
        Me.Get_calls_by_CustIDTableAdapter = New LorriLix.DSCustomerTableAdapters.Get_calls_by_CustIDTableAdapter()
        Me.LinksTableAdapter = New LorriLix.DSCustomerTableAdapters.LinksTableAdapter()
        Me.AttachmentsTableAdapter = New LorriLix.DSCustomerTableAdapters.AttachmentsTableAdapter()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailTo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailFrom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Get_Email_By_CustIDTableAdapter = New LorriLix.DSEmailsTableAdapters.Get_Email_By_CustIDTableAdapter()
        Me.EmailHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmailHistoryTableAdapter = New LorriLix.DSEmailsTableAdapters.EmailHistoryTableAdapter()
        DocumentContainer1 = New TD.SandDock.DocumentContainer()
        DocumentContainer1.SuspendLayout()
        Me.ContDetsTab.SuspendLayout()
        Me.ContDets_Pnl.SuspendLayout()
        CType(Me.ContactsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCustomer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip3.SuspendLayout()
        Me.ProductsTab.SuspendLayout()
        Me.CustHard_Pnl.SuspendLayout()
        CType(Me.MegaDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetProdGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetProductsbyCustIdProdGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CallHistoryTab.SuspendLayout()
        Me.CallHistoryPnl.SuspendLayout()
        CType(Me.MegaDataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetcallsbyCustIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip4.SuspendLayout()
        Me.AttachTab.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.MegaDataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttachmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip6.SuspendLayout()
        Me.LinkTab.SuspendLayout()
        Me.pnlLink.SuspendLayout()
        CType(Me.MegaDataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip5.SuspendLayout()
        Me.EmailTab.SuspendLayout()
        Me.pnlEmails.SuspendLayout()
        Me.ToolStrip7.SuspendLayout()
        CType(Me.MegaDataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetEmailByCustIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSEmails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTabs.SuspendLayout()
        CType(Me.GetSLAsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSLAConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GrpAddtional.SuspendLayout()
        Me.GrpCustomer.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetProductsbyCustIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DocumentContainer1
        '
        DocumentContainer1.Controls.Add(Me.ContDetsTab)
        DocumentContainer1.Controls.Add(Me.ProductsTab)
        DocumentContainer1.Controls.Add(Me.CallHistoryTab)
        DocumentContainer1.Controls.Add(Me.AttachTab)
        DocumentContainer1.Controls.Add(Me.LinkTab)
        DocumentContainer1.Controls.Add(Me.EmailTab)
        DocumentContainer1.LayoutSystem = New TD.SandDock.SplitLayoutSystem(250, 400, System.Windows.Forms.Orientation.Horizontal, New TD.SandDock.LayoutSystemBase() {New TD.SandDock.DocumentLayoutSystem(939, 348, New TD.SandDock.DockControl() {Me.ContDetsTab, Me.ProductsTab, Me.CallHistoryTab, Me.AttachTab, Me.LinkTab, Me.EmailTab}, Me.EmailTab)})
        DocumentContainer1.Location = New System.Drawing.Point(0, 0)
        DocumentContainer1.Manager = Me.SandDockManager1
        DocumentContainer1.Name = "DocumentContainer1"
        DocumentContainer1.Size = New System.Drawing.Size(941, 350)
        DocumentContainer1.TabIndex = 0
        '
        'ContDetsTab
        '
        Me.ContDetsTab.AllowClose = False
        Me.ContDetsTab.AllowCollapse = False
        Me.ContDetsTab.AllowDockCenter = False
        Me.ContDetsTab.Controls.Add(Me.ContDets_Pnl)
        Me.ContDetsTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.ContDetsTab.Guid = New System.Guid("a1883e23-5ca6-4ee4-995e-8f15686a6c55")
        Me.ContDetsTab.Location = New System.Drawing.Point(1, 21)
        Me.ContDetsTab.Name = "ContDetsTab"
        Me.ContDetsTab.Size = New System.Drawing.Size(939, 328)
        Me.ContDetsTab.TabIndex = 0
        Me.ContDetsTab.Text = "Contact Details"
        '
        'ContDets_Pnl
        '
        Me.ContDets_Pnl.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ContDets_Pnl.Controls.Add(Me.ContactsGrid)
        Me.ContDets_Pnl.Controls.Add(Me.ToolStrip3)
        Me.ContDets_Pnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContDets_Pnl.Location = New System.Drawing.Point(0, 0)
        Me.ContDets_Pnl.Name = "ContDets_Pnl"
        Me.ContDets_Pnl.Size = New System.Drawing.Size(939, 328)
        Me.ContDets_Pnl.TabIndex = 0
        '
        'ContactsGrid
        '
        Me.ContactsGrid.AllowUserToAddRows = False
        Me.ContactsGrid.AllowUserToDeleteRows = False
        Me.ContactsGrid.AllowUserToOrderColumns = True
        Me.ContactsGrid.AllowUserToResizeRows = False
        Me.ContactsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ContactsGrid.AutoGenerateColumns = False
        Me.ContactsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ContactsGrid.BackgroundColor = System.Drawing.Color.White
        Me.ContactsGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ContactsGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ContactsGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ContactsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ContactsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CGridContactName, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn3})
        Me.ContactsGrid.DataSource = Me.BindingSource2
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ContactsGrid.DefaultCellStyle = DataGridViewCellStyle4
        Me.ContactsGrid.Location = New System.Drawing.Point(12, 37)
        Me.ContactsGrid.MultiSelect = False
        Me.ContactsGrid.Name = "ContactsGrid"
        Me.ContactsGrid.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ContactsGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.ContactsGrid.RowHeadersVisible = False
        Me.ContactsGrid.RowTemplate.Height = 18
        Me.ContactsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ContactsGrid.Size = New System.Drawing.Size(918, 275)
        Me.ContactsGrid.TabIndex = 1
        '
        'CGridContactName
        '
        Me.CGridContactName.DataPropertyName = "ContactName"
        Me.CGridContactName.HeaderText = "Contact Name"
        Me.CGridContactName.Name = "CGridContactName"
        Me.CGridContactName.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Phone"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Mobile"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Mobile"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Email"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Get_Contacts_by_CustomerID"
        Me.BindingSource2.DataSource = Me.DsCustomer1
        '
        'DsCustomer1
        '
        Me.DsCustomer1.DataSetName = "DSCustomer"
        Me.DsCustomer1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddContact, Me.btnEditContact, Me.btnDeleteContact})
        Me.ToolStrip3.Location = New System.Drawing.Point(13, 9)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(159, 25)
        Me.ToolStrip3.TabIndex = 0
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'btnAddContact
        '
        Me.btnAddContact.Image = CType(resources.GetObject("btnAddContact.Image"), System.Drawing.Image)
        Me.btnAddContact.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddContact.Name = "btnAddContact"
        Me.btnAddContact.Size = New System.Drawing.Size(46, 22)
        Me.btnAddContact.Text = "Add"
        '
        'btnEditContact
        '
        Me.btnEditContact.Image = CType(resources.GetObject("btnEditContact.Image"), System.Drawing.Image)
        Me.btnEditContact.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditContact.Name = "btnEditContact"
        Me.btnEditContact.Size = New System.Drawing.Size(45, 22)
        Me.btnEditContact.Text = "Edit"
        '
        'btnDeleteContact
        '
        Me.btnDeleteContact.Image = CType(resources.GetObject("btnDeleteContact.Image"), System.Drawing.Image)
        Me.btnDeleteContact.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteContact.Name = "btnDeleteContact"
        Me.btnDeleteContact.Size = New System.Drawing.Size(58, 22)
        Me.btnDeleteContact.Text = "Delete"
        '
        'ProductsTab
        '
        Me.ProductsTab.AllowClose = False
        Me.ProductsTab.AllowCollapse = False
        Me.ProductsTab.AllowDockCenter = False
        Me.ProductsTab.Controls.Add(Me.CustHard_Pnl)
        Me.ProductsTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.ProductsTab.Guid = New System.Guid("7d117a52-3543-4ca9-a9c1-f06e0b6f4a4b")
        Me.ProductsTab.Location = New System.Drawing.Point(1, 21)
        Me.ProductsTab.Name = "ProductsTab"
        Me.ProductsTab.Size = New System.Drawing.Size(939, 328)
        Me.ProductsTab.TabIndex = 1
        Me.ProductsTab.Text = "Products"
        '
        'CustHard_Pnl
        '
        Me.CustHard_Pnl.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CustHard_Pnl.Controls.Add(Me.MegaDataGridView2)
        Me.CustHard_Pnl.Controls.Add(Me.ToolStrip2)
        Me.CustHard_Pnl.Controls.Add(Me.MegaDataGridView1)
        Me.CustHard_Pnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustHard_Pnl.Location = New System.Drawing.Point(0, 0)
        Me.CustHard_Pnl.Name = "CustHard_Pnl"
        Me.CustHard_Pnl.Size = New System.Drawing.Size(939, 328)
        Me.CustHard_Pnl.TabIndex = 0
        '
        'MegaDataGridView2
        '
        Me.MegaDataGridView2.AllowUserToAddRows = False
        Me.MegaDataGridView2.AllowUserToDeleteRows = False
        Me.MegaDataGridView2.AllowUserToOrderColumns = True
        Me.MegaDataGridView2.AllowUserToResizeRows = False
        Me.MegaDataGridView2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MegaDataGridView2.AutoGenerateColumns = False
        Me.MegaDataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.MegaDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.MegaDataGridView2.DataSource = Me.GetProdGroupsBindingSource
        Me.MegaDataGridView2.Location = New System.Drawing.Point(15, 38)
        Me.MegaDataGridView2.MultiSelect = False
        Me.MegaDataGridView2.Name = "MegaDataGridView2"
        Me.MegaDataGridView2.ReadOnly = True
        Me.MegaDataGridView2.RowHeadersVisible = False
        Me.MegaDataGridView2.RowTemplate.Height = 18
        Me.MegaDataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView2.Size = New System.Drawing.Size(154, 276)
        Me.MegaDataGridView2.TabIndex = 12
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ProdGroupName"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Product Group"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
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
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddProduct, Me.btnDeleteProduct})
        Me.ToolStrip2.Location = New System.Drawing.Point(13, 10)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(114, 25)
        Me.ToolStrip2.TabIndex = 11
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btnAddProduct
        '
        Me.btnAddProduct.Image = CType(resources.GetObject("btnAddProduct.Image"), System.Drawing.Image)
        Me.btnAddProduct.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddProduct.Name = "btnAddProduct"
        Me.btnAddProduct.Size = New System.Drawing.Size(46, 22)
        Me.btnAddProduct.Text = "Add"
        '
        'btnDeleteProduct
        '
        Me.btnDeleteProduct.Image = CType(resources.GetObject("btnDeleteProduct.Image"), System.Drawing.Image)
        Me.btnDeleteProduct.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteProduct.Name = "btnDeleteProduct"
        Me.btnDeleteProduct.Size = New System.Drawing.Size(58, 22)
        Me.btnDeleteProduct.Text = "Delete"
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
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.MegaDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProdDetailName, Me.Notes})
        Me.MegaDataGridView1.DataSource = Me.GetProductsbyCustIdProdGroupBindingSource
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView1.DefaultCellStyle = DataGridViewCellStyle12
        Me.MegaDataGridView1.Location = New System.Drawing.Point(179, 38)
        Me.MegaDataGridView1.MultiSelect = False
        Me.MegaDataGridView1.Name = "MegaDataGridView1"
        Me.MegaDataGridView1.ReadOnly = True
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MegaDataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.MegaDataGridView1.RowHeadersVisible = False
        Me.MegaDataGridView1.RowTemplate.Height = 18
        Me.MegaDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView1.Size = New System.Drawing.Size(745, 276)
        Me.MegaDataGridView1.TabIndex = 0
        '
        'ProdDetailName
        '
        Me.ProdDetailName.DataPropertyName = "ProdDetailName"
        Me.ProdDetailName.FillWeight = 40.0!
        Me.ProdDetailName.HeaderText = "Product Detail"
        Me.ProdDetailName.Name = "ProdDetailName"
        Me.ProdDetailName.ReadOnly = True
        '
        'Notes
        '
        Me.Notes.DataPropertyName = "Notes"
        Me.Notes.HeaderText = "Notes"
        Me.Notes.Name = "Notes"
        Me.Notes.ReadOnly = True
        '
        'GetProductsbyCustIdProdGroupBindingSource
        '
        Me.GetProductsbyCustIdProdGroupBindingSource.DataMember = "Get_Products_by_CustId_ProdGroup"
        Me.GetProductsbyCustIdProdGroupBindingSource.DataSource = Me.DsCustomer1
        '
        'CallHistoryTab
        '
        Me.CallHistoryTab.AllowClose = False
        Me.CallHistoryTab.Controls.Add(Me.CallHistoryPnl)
        Me.CallHistoryTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.CallHistoryTab.Guid = New System.Guid("0632f93a-e8c3-43b8-a9a2-334338ab969e")
        Me.CallHistoryTab.Location = New System.Drawing.Point(1, 21)
        Me.CallHistoryTab.Name = "CallHistoryTab"
        Me.CallHistoryTab.Size = New System.Drawing.Size(939, 328)
        Me.CallHistoryTab.TabIndex = 2
        Me.CallHistoryTab.Text = "Call History"
        '
        'CallHistoryPnl
        '
        Me.CallHistoryPnl.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CallHistoryPnl.Controls.Add(Me.MegaDataGridView3)
        Me.CallHistoryPnl.Controls.Add(Me.ToolStrip4)
        Me.CallHistoryPnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CallHistoryPnl.Location = New System.Drawing.Point(0, 0)
        Me.CallHistoryPnl.Name = "CallHistoryPnl"
        Me.CallHistoryPnl.Size = New System.Drawing.Size(939, 328)
        Me.CallHistoryPnl.TabIndex = 1
        '
        'MegaDataGridView3
        '
        Me.MegaDataGridView3.AllowUserToAddRows = False
        Me.MegaDataGridView3.AllowUserToDeleteRows = False
        Me.MegaDataGridView3.AllowUserToOrderColumns = True
        Me.MegaDataGridView3.AllowUserToResizeRows = False
        Me.MegaDataGridView3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MegaDataGridView3.AutoGenerateColumns = False
        Me.MegaDataGridView3.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView3.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView3.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.MegaDataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaddedCallID, Me.CustomerName, Me.SeverityName, Me.StatusName, Me.CallHeading, Me.CallLoggedDate, Me.CallAnalystName, Me.CallGroupName})
        Me.MegaDataGridView3.DataSource = Me.GetcallsbyCustIDBindingSource
        Me.MegaDataGridView3.Location = New System.Drawing.Point(6, 37)
        Me.MegaDataGridView3.MultiSelect = False
        Me.MegaDataGridView3.Name = "MegaDataGridView3"
        Me.MegaDataGridView3.ReadOnly = True
        Me.MegaDataGridView3.RowHeadersVisible = False
        Me.MegaDataGridView3.RowTemplate.Height = 18
        Me.MegaDataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView3.Size = New System.Drawing.Size(911, 275)
        Me.MegaDataGridView3.TabIndex = 12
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
        Me.GetcallsbyCustIDBindingSource.DataSource = Me.DsCustomer1
        '
        'ToolStrip4
        '
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdOpenCall})
        Me.ToolStrip4.Location = New System.Drawing.Point(6, 9)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(83, 25)
        Me.ToolStrip4.TabIndex = 11
        Me.ToolStrip4.Text = "ToolStrip4"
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
        Me.AttachTab.Controls.Add(Me.Panel2)
        Me.AttachTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.AttachTab.Guid = New System.Guid("47d21e14-af53-4b1e-b699-de5761f2f7c3")
        Me.AttachTab.Location = New System.Drawing.Point(1, 21)
        Me.AttachTab.Name = "AttachTab"
        Me.AttachTab.Size = New System.Drawing.Size(939, 328)
        Me.AttachTab.TabIndex = 4
        Me.AttachTab.Text = "Attachments"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.MegaDataGridView5)
        Me.Panel2.Controls.Add(Me.ToolStrip6)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(939, 328)
        Me.Panel2.TabIndex = 0
        '
        'MegaDataGridView5
        '
        Me.MegaDataGridView5.AllowUserToAddRows = False
        Me.MegaDataGridView5.AllowUserToDeleteRows = False
        Me.MegaDataGridView5.AllowUserToOrderColumns = True
        Me.MegaDataGridView5.AllowUserToResizeRows = False
        Me.MegaDataGridView5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MegaDataGridView5.AutoGenerateColumns = False
        Me.MegaDataGridView5.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView5.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView5.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView5.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.MegaDataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AttachName})
        Me.MegaDataGridView5.DataSource = Me.AttachmentsBindingSource
        Me.MegaDataGridView5.Location = New System.Drawing.Point(13, 38)
        Me.MegaDataGridView5.MultiSelect = False
        Me.MegaDataGridView5.Name = "MegaDataGridView5"
        Me.MegaDataGridView5.ReadOnly = True
        Me.MegaDataGridView5.RowHeadersVisible = False
        Me.MegaDataGridView5.RowTemplate.Height = 18
        Me.MegaDataGridView5.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView5.Size = New System.Drawing.Size(908, 276)
        Me.MegaDataGridView5.TabIndex = 12
        '
        'AttachName
        '
        Me.AttachName.DataPropertyName = "AttachName"
        Me.AttachName.HeaderText = "Attachment"
        Me.AttachName.Name = "AttachName"
        Me.AttachName.ReadOnly = True
        '
        'AttachmentsBindingSource
        '
        Me.AttachmentsBindingSource.DataMember = "Attachments"
        Me.AttachmentsBindingSource.DataSource = Me.DsCustomer1
        '
        'ToolStrip6
        '
        Me.ToolStrip6.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpen, Me.btnAdd, Me.btnDelete})
        Me.ToolStrip6.Location = New System.Drawing.Point(9, 9)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.Size = New System.Drawing.Size(167, 25)
        Me.ToolStrip6.TabIndex = 11
        Me.ToolStrip6.Text = "ToolStrip6"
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
        'LinkTab
        '
        Me.LinkTab.AllowClose = False
        Me.LinkTab.Controls.Add(Me.pnlLink)
        Me.LinkTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.LinkTab.Guid = New System.Guid("379dcdfe-de9d-4ec8-a566-3ce9b1e6134f")
        Me.LinkTab.Location = New System.Drawing.Point(1, 21)
        Me.LinkTab.Name = "LinkTab"
        Me.LinkTab.Size = New System.Drawing.Size(939, 328)
        Me.LinkTab.TabIndex = 3
        Me.LinkTab.Text = "Links"
        '
        'pnlLink
        '
        Me.pnlLink.BackColor = System.Drawing.Color.White
        Me.pnlLink.Controls.Add(Me.MegaDataGridView4)
        Me.pnlLink.Controls.Add(Me.ToolStrip5)
        Me.pnlLink.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLink.Location = New System.Drawing.Point(0, 0)
        Me.pnlLink.Name = "pnlLink"
        Me.pnlLink.Size = New System.Drawing.Size(939, 328)
        Me.pnlLink.TabIndex = 0
        '
        'MegaDataGridView4
        '
        Me.MegaDataGridView4.AllowUserToAddRows = False
        Me.MegaDataGridView4.AllowUserToDeleteRows = False
        Me.MegaDataGridView4.AllowUserToOrderColumns = True
        Me.MegaDataGridView4.AllowUserToResizeRows = False
        Me.MegaDataGridView4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MegaDataGridView4.AutoGenerateColumns = False
        Me.MegaDataGridView4.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView4.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView4.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.MegaDataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Type, Me.ID, Me.Description})
        Me.MegaDataGridView4.DataSource = Me.LinksBindingSource
        Me.MegaDataGridView4.Location = New System.Drawing.Point(7, 38)
        Me.MegaDataGridView4.MultiSelect = False
        Me.MegaDataGridView4.Name = "MegaDataGridView4"
        Me.MegaDataGridView4.ReadOnly = True
        Me.MegaDataGridView4.RowHeadersVisible = False
        Me.MegaDataGridView4.RowTemplate.Height = 18
        Me.MegaDataGridView4.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView4.Size = New System.Drawing.Size(916, 278)
        Me.MegaDataGridView4.TabIndex = 13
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
        DataGridViewCellStyle3.Format = "000000"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.ID.DefaultCellStyle = DataGridViewCellStyle3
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
        Me.LinksBindingSource.DataSource = Me.DsCustomer1
        '
        'ToolStrip5
        '
        Me.ToolStrip5.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpenLink, Me.btnAddLink, Me.btnDeleteLink})
        Me.ToolStrip5.Location = New System.Drawing.Point(3, 10)
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Size = New System.Drawing.Size(179, 25)
        Me.ToolStrip5.TabIndex = 12
        Me.ToolStrip5.Text = "ToolStrip5"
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
        'EmailTab
        '
        Me.EmailTab.AllowClose = False
        Me.EmailTab.Controls.Add(Me.pnlEmails)
        Me.EmailTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.EmailTab.Guid = New System.Guid("6d36bdcf-1d03-4256-b4cb-32ad4ecf473c")
        Me.EmailTab.Location = New System.Drawing.Point(1, 21)
        Me.EmailTab.Name = "EmailTab"
        Me.EmailTab.Size = New System.Drawing.Size(939, 328)
        Me.EmailTab.TabIndex = 5
        Me.EmailTab.Text = "Email History"
        '
        'pnlEmails
        '
        Me.pnlEmails.BackColor = System.Drawing.Color.White
        Me.pnlEmails.Controls.Add(Me.ToolStrip7)
        Me.pnlEmails.Controls.Add(Me.MegaDataGridView6)
        Me.pnlEmails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEmails.Location = New System.Drawing.Point(0, 0)
        Me.pnlEmails.Name = "pnlEmails"
        Me.pnlEmails.Size = New System.Drawing.Size(939, 328)
        Me.pnlEmails.TabIndex = 0
        '
        'ToolStrip7
        '
        Me.ToolStrip7.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripOpenEmail, Me.ToolStripNewEmail, Me.ToolStripDeleteEmail})
        Me.ToolStrip7.Location = New System.Drawing.Point(13, 13)
        Me.ToolStrip7.Name = "ToolStrip7"
        Me.ToolStrip7.Size = New System.Drawing.Size(250, 25)
        Me.ToolStrip7.TabIndex = 14
        Me.ToolStrip7.Text = "ToolStrip7"
        '
        'ToolStripOpenEmail
        '
        Me.ToolStripOpenEmail.Image = CType(resources.GetObject("ToolStripOpenEmail.Image"), System.Drawing.Image)
        Me.ToolStripOpenEmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripOpenEmail.Name = "ToolStripOpenEmail"
        Me.ToolStripOpenEmail.Size = New System.Drawing.Size(80, 22)
        Me.ToolStripOpenEmail.Text = "Open Email"
        '
        'ToolStripNewEmail
        '
        Me.ToolStripNewEmail.Image = CType(resources.GetObject("ToolStripNewEmail.Image"), System.Drawing.Image)
        Me.ToolStripNewEmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripNewEmail.Name = "ToolStripNewEmail"
        Me.ToolStripNewEmail.Size = New System.Drawing.Size(75, 22)
        Me.ToolStripNewEmail.Text = "New Email"
        '
        'ToolStripDeleteEmail
        '
        Me.ToolStripDeleteEmail.Image = CType(resources.GetObject("ToolStripDeleteEmail.Image"), System.Drawing.Image)
        Me.ToolStripDeleteEmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDeleteEmail.Name = "ToolStripDeleteEmail"
        Me.ToolStripDeleteEmail.Size = New System.Drawing.Size(85, 22)
        Me.ToolStripDeleteEmail.Text = "Delete Email"
        '
        'MegaDataGridView6
        '
        Me.MegaDataGridView6.AllowUserToAddRows = False
        Me.MegaDataGridView6.AllowUserToDeleteRows = False
        Me.MegaDataGridView6.AllowUserToOrderColumns = True
        Me.MegaDataGridView6.AllowUserToResizeRows = False
        Me.MegaDataGridView6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MegaDataGridView6.AutoGenerateColumns = False
        Me.MegaDataGridView6.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView6.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView6.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView6.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.MegaDataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateSent, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.MegaDataGridView6.DataSource = Me.GetEmailByCustIDBindingSource
        Me.MegaDataGridView6.Location = New System.Drawing.Point(13, 41)
        Me.MegaDataGridView6.MultiSelect = False
        Me.MegaDataGridView6.Name = "MegaDataGridView6"
        Me.MegaDataGridView6.ReadOnly = True
        Me.MegaDataGridView6.RowHeadersVisible = False
        Me.MegaDataGridView6.RowTemplate.Height = 18
        Me.MegaDataGridView6.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView6.Size = New System.Drawing.Size(911, 275)
        Me.MegaDataGridView6.TabIndex = 13
        '
        'DateSent
        '
        Me.DateSent.DataPropertyName = "DateSent"
        Me.DateSent.HeaderText = "Date Sent"
        Me.DateSent.Name = "DateSent"
        Me.DateSent.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "EmailTo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Email To"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "EmailFrom"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Email From"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Subject"
        Me.DataGridViewTextBoxColumn8.FillWeight = 250.0!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Subject"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'GetEmailByCustIDBindingSource
        '
        Me.GetEmailByCustIDBindingSource.DataMember = "Get_Email_By_CustID"
        Me.GetEmailByCustIDBindingSource.DataSource = Me.DSEmails
        '
        'DSEmails
        '
        Me.DSEmails.DataSetName = "DSEmails"
        Me.DSEmails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.pnlTabs.Location = New System.Drawing.Point(1, 369)
        Me.pnlTabs.Name = "pnlTabs"
        Me.pnlTabs.Size = New System.Drawing.Size(941, 350)
        Me.pnlTabs.TabIndex = 4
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
        'CustID
        '
        Me.CustID.DataPropertyName = "CustID"
        Me.CustID.HeaderText = "CustID"
        Me.CustID.Name = "CustID"
        Me.CustID.ReadOnly = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CustID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Phone
        '
        Me.Phone.DataPropertyName = "Phone"
        Me.Phone.HeaderText = "Phone"
        Me.Phone.Name = "Phone"
        Me.Phone.ReadOnly = True
        '
        'Mobile
        '
        Me.Mobile.DataPropertyName = "Mobile"
        Me.Mobile.HeaderText = "Mobile"
        Me.Mobile.Name = "Mobile"
        Me.Mobile.ReadOnly = True
        '
        'Email
        '
        Me.Email.DataPropertyName = "Email"
        Me.Email.HeaderText = "Email"
        Me.Email.Name = "Email"
        Me.Email.ReadOnly = True
        '
        'ContactName
        '
        Me.ContactName.DataPropertyName = "ContactName"
        Me.ContactName.HeaderText = "ContactName"
        Me.ContactName.Name = "ContactName"
        Me.ContactName.ReadOnly = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Savecmd, Me.btnSaveClose, Me.btnEditCustomer, Me.cmdCancel, Me.btnCreateCall, Me.ToolStripDeleteCustomer, Me.ToolStripUnDeleteCustomer})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(943, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Savecmd
        '
        Me.Savecmd.Image = CType(resources.GetObject("Savecmd.Image"), System.Drawing.Image)
        Me.Savecmd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Savecmd.Name = "Savecmd"
        Me.Savecmd.Size = New System.Drawing.Size(51, 22)
        Me.Savecmd.Text = "Save"
        '
        'btnSaveClose
        '
        Me.btnSaveClose.Image = CType(resources.GetObject("btnSaveClose.Image"), System.Drawing.Image)
        Me.btnSaveClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSaveClose.Name = "btnSaveClose"
        Me.btnSaveClose.Size = New System.Drawing.Size(91, 22)
        Me.btnSaveClose.Text = "Save + Close"
        '
        'btnEditCustomer
        '
        Me.btnEditCustomer.Image = CType(resources.GetObject("btnEditCustomer.Image"), System.Drawing.Image)
        Me.btnEditCustomer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditCustomer.Name = "btnEditCustomer"
        Me.btnEditCustomer.Size = New System.Drawing.Size(94, 22)
        Me.btnEditCustomer.Text = "Edit Customer"
        '
        'cmdCancel
        '
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(59, 22)
        Me.cmdCancel.Text = "Cancel"
        '
        'btnCreateCall
        '
        Me.btnCreateCall.Image = CType(resources.GetObject("btnCreateCall.Image"), System.Drawing.Image)
        Me.btnCreateCall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCreateCall.Name = "btnCreateCall"
        Me.btnCreateCall.Size = New System.Drawing.Size(80, 22)
        Me.btnCreateCall.Text = "Create Call"
        '
        'ToolStripDeleteCustomer
        '
        Me.ToolStripDeleteCustomer.Image = CType(resources.GetObject("ToolStripDeleteCustomer.Image"), System.Drawing.Image)
        Me.ToolStripDeleteCustomer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDeleteCustomer.Name = "ToolStripDeleteCustomer"
        Me.ToolStripDeleteCustomer.Size = New System.Drawing.Size(107, 22)
        Me.ToolStripDeleteCustomer.Text = "Delete Customer"
        Me.ToolStripDeleteCustomer.Visible = False
        '
        'ToolStripUnDeleteCustomer
        '
        Me.ToolStripUnDeleteCustomer.Image = CType(resources.GetObject("ToolStripUnDeleteCustomer.Image"), System.Drawing.Image)
        Me.ToolStripUnDeleteCustomer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripUnDeleteCustomer.Name = "ToolStripUnDeleteCustomer"
        Me.ToolStripUnDeleteCustomer.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripUnDeleteCustomer.Text = "Un-delete Customer"
        Me.ToolStripUnDeleteCustomer.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'GetSLAsTableAdapter
        '
        Me.GetSLAsTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GrpAddtional)
        Me.Panel1.Controls.Add(Me.GrpCustomer)
        Me.Panel1.Controls.Add(Me.pnlTabs)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(943, 719)
        Me.Panel1.TabIndex = 2
        '
        'GrpAddtional
        '
        Me.GrpAddtional.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpAddtional.Controls.Add(Me.CustomFieldPanel1)
        Me.GrpAddtional.Location = New System.Drawing.Point(496, 4)
        Me.GrpAddtional.Name = "GrpAddtional"
        Me.GrpAddtional.Size = New System.Drawing.Size(444, 363)
        Me.GrpAddtional.TabIndex = 6
        Me.GrpAddtional.TabStop = False
        Me.GrpAddtional.Text = "Additional Information:"
        '
        'CustomFieldPanel1
        '
        Me.CustomFieldPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomFieldPanel1.Location = New System.Drawing.Point(16, 30)
        Me.CustomFieldPanel1.Name = "CustomFieldPanel1"
        Me.CustomFieldPanel1.Size = New System.Drawing.Size(422, 308)
        Me.CustomFieldPanel1.TabIndex = 0
        '
        'GrpCustomer
        '
        Me.GrpCustomer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpCustomer.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GrpCustomer.Controls.Add(Me.lblCustomerDeleted)
        Me.GrpCustomer.Controls.Add(Me.Label15)
        Me.GrpCustomer.Controls.Add(Me.Web_txt)
        Me.GrpCustomer.Controls.Add(Me.Label14)
        Me.GrpCustomer.Controls.Add(Me.Manager_txt)
        Me.GrpCustomer.Controls.Add(Me.cmdCopyAddress)
        Me.GrpCustomer.Controls.Add(Me.txtNotes)
        Me.GrpCustomer.Controls.Add(Me.Label13)
        Me.GrpCustomer.Controls.Add(Me.Label12)
        Me.GrpCustomer.Controls.Add(Me.ComboBox1)
        Me.GrpCustomer.Controls.Add(Me.Label2)
        Me.GrpCustomer.Controls.Add(Me.cmbSLA)
        Me.GrpCustomer.Controls.Add(Me.Label4)
        Me.GrpCustomer.Controls.Add(Me.Label11)
        Me.GrpCustomer.Controls.Add(Me.Address5_txt)
        Me.GrpCustomer.Controls.Add(Me.Label10)
        Me.GrpCustomer.Controls.Add(Me.Address4_txt)
        Me.GrpCustomer.Controls.Add(Me.Label9)
        Me.GrpCustomer.Controls.Add(Me.Address3_txt)
        Me.GrpCustomer.Controls.Add(Me.Label8)
        Me.GrpCustomer.Controls.Add(Me.Address2_txt)
        Me.GrpCustomer.Controls.Add(Me.Label7)
        Me.GrpCustomer.Controls.Add(Me.Address1_txt)
        Me.GrpCustomer.Controls.Add(Me.Label6)
        Me.GrpCustomer.Controls.Add(Me.Email_txt)
        Me.GrpCustomer.Controls.Add(Me.Label5)
        Me.GrpCustomer.Controls.Add(Me.Fax_txt)
        Me.GrpCustomer.Controls.Add(Me.CustID_txt)
        Me.GrpCustomer.Controls.Add(Me.Label3)
        Me.GrpCustomer.Controls.Add(Me.Phone_txt)
        Me.GrpCustomer.Controls.Add(Me.Label1)
        Me.GrpCustomer.Controls.Add(Me.Customer_txt)
        Me.GrpCustomer.Location = New System.Drawing.Point(5, 4)
        Me.GrpCustomer.Name = "GrpCustomer"
        Me.GrpCustomer.Size = New System.Drawing.Size(485, 360)
        Me.GrpCustomer.TabIndex = 5
        Me.GrpCustomer.TabStop = False
        Me.GrpCustomer.Text = "Customer Details:"
        '
        'lblCustomerDeleted
        '
        Me.lblCustomerDeleted.AutoSize = True
        Me.lblCustomerDeleted.BackColor = System.Drawing.Color.White
        Me.lblCustomerDeleted.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomerDeleted.ForeColor = System.Drawing.Color.Red
        Me.lblCustomerDeleted.Location = New System.Drawing.Point(149, 7)
        Me.lblCustomerDeleted.Name = "lblCustomerDeleted"
        Me.lblCustomerDeleted.Size = New System.Drawing.Size(191, 24)
        Me.lblCustomerDeleted.TabIndex = 76
        Me.lblCustomerDeleted.Text = "Customer Deleted"
        Me.lblCustomerDeleted.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 198)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 75
        Me.Label15.Text = "Web:"
        '
        'Web_txt
        '
        Me.Web_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Web", True))
        Me.Web_txt.Location = New System.Drawing.Point(67, 195)
        Me.Web_txt.MaxLength = 50
        Me.Web_txt.Name = "Web_txt"
        Me.Web_txt.Size = New System.Drawing.Size(155, 20)
        Me.Web_txt.TabIndex = 5
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "GetCustomer"
        Me.BindingSource1.DataSource = Me.DsCustomer1
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(7, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 13)
        Me.Label14.TabIndex = 73
        Me.Label14.Text = "Manager:"
        '
        'Manager_txt
        '
        Me.Manager_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Manager", True))
        Me.Manager_txt.Location = New System.Drawing.Point(67, 88)
        Me.Manager_txt.MaxLength = 50
        Me.Manager_txt.Name = "Manager_txt"
        Me.Manager_txt.Size = New System.Drawing.Size(155, 20)
        Me.Manager_txt.TabIndex = 1
        '
        'cmdCopyAddress
        '
        Me.cmdCopyAddress.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCopyAddress.Location = New System.Drawing.Point(395, 218)
        Me.cmdCopyAddress.Name = "cmdCopyAddress"
        Me.cmdCopyAddress.Size = New System.Drawing.Size(81, 26)
        Me.cmdCopyAddress.TabIndex = 13
        Me.cmdCopyAddress.Text = "Copy Address"
        Me.cmdCopyAddress.UseVisualStyleBackColor = False
        '
        'txtNotes
        '
        Me.txtNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Notes", True))
        Me.txtNotes.Location = New System.Drawing.Point(6, 252)
        Me.txtNotes.MaxLength = 2000
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(471, 93)
        Me.txtNotes.TabIndex = 14
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 236)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 13)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "Important Information:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(239, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 69
        Me.Label12.Text = "Group:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BindingSource1, "GroupID", True))
        Me.ComboBox1.DataSource = Me.CustGroupsBindingSource
        Me.ComboBox1.DisplayMember = "GroupName"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(323, 61)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(154, 21)
        Me.ComboBox1.TabIndex = 7
        Me.ComboBox1.ValueMember = "GroupID"
        '
        'CustGroupsBindingSource
        '
        Me.CustGroupsBindingSource.DataMember = "CustGroups"
        Me.CustGroupsBindingSource.DataSource = Me.DsCustomer1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(239, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 28)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Service Level Agreement:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbSLA
        '
        Me.cmbSLA.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BindingSource1, "SLA_ID", True))
        Me.cmbSLA.DataSource = Me.GetSLAsBindingSource
        Me.cmbSLA.DisplayMember = "SLA_Name"
        Me.cmbSLA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSLA.FormattingEnabled = True
        Me.cmbSLA.Location = New System.Drawing.Point(323, 33)
        Me.cmbSLA.Name = "cmbSLA"
        Me.cmbSLA.Size = New System.Drawing.Size(153, 21)
        Me.cmbSLA.TabIndex = 6
        Me.cmbSLA.ValueMember = "SLA_ID"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "Customer ID:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(239, 195)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 13)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "Zip/Post code:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Address5_txt
        '
        Me.Address5_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Address5", True))
        Me.Address5_txt.Location = New System.Drawing.Point(323, 192)
        Me.Address5_txt.MaxLength = 50
        Me.Address5_txt.Name = "Address5_txt"
        Me.Address5_txt.Size = New System.Drawing.Size(154, 20)
        Me.Address5_txt.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(239, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 13)
        Me.Label10.TabIndex = 62
        Me.Label10.Text = "City:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Address4_txt
        '
        Me.Address4_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Address4", True))
        Me.Address4_txt.Location = New System.Drawing.Point(323, 166)
        Me.Address4_txt.MaxLength = 50
        Me.Address4_txt.Name = "Address4_txt"
        Me.Address4_txt.Size = New System.Drawing.Size(154, 20)
        Me.Address4_txt.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(239, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 13)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Address3:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Address3_txt
        '
        Me.Address3_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Address3", True))
        Me.Address3_txt.Location = New System.Drawing.Point(323, 140)
        Me.Address3_txt.MaxLength = 50
        Me.Address3_txt.Name = "Address3_txt"
        Me.Address3_txt.Size = New System.Drawing.Size(154, 20)
        Me.Address3_txt.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(239, 117)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 13)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "Address2:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Address2_txt
        '
        Me.Address2_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Address2", True))
        Me.Address2_txt.Location = New System.Drawing.Point(323, 114)
        Me.Address2_txt.MaxLength = 50
        Me.Address2_txt.Name = "Address2_txt"
        Me.Address2_txt.Size = New System.Drawing.Size(154, 20)
        Me.Address2_txt.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(239, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "Address1:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Address1_txt
        '
        Me.Address1_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Address1", True))
        Me.Address1_txt.Location = New System.Drawing.Point(323, 88)
        Me.Address1_txt.MaxLength = 50
        Me.Address1_txt.Name = "Address1_txt"
        Me.Address1_txt.Size = New System.Drawing.Size(154, 20)
        Me.Address1_txt.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "Email:"
        '
        'Email_txt
        '
        Me.Email_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Email", True))
        Me.Email_txt.Location = New System.Drawing.Point(67, 167)
        Me.Email_txt.MaxLength = 50
        Me.Email_txt.Name = "Email_txt"
        Me.Email_txt.Size = New System.Drawing.Size(155, 20)
        Me.Email_txt.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Fax:"
        '
        'Fax_txt
        '
        Me.Fax_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Fax", True))
        Me.Fax_txt.Location = New System.Drawing.Point(67, 141)
        Me.Fax_txt.MaxLength = 50
        Me.Fax_txt.Name = "Fax_txt"
        Me.Fax_txt.Size = New System.Drawing.Size(155, 20)
        Me.Fax_txt.TabIndex = 3
        '
        'CustID_txt
        '
        Me.CustID_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "PaddedCustID", True))
        Me.CustID_txt.Location = New System.Drawing.Point(95, 34)
        Me.CustID_txt.Name = "CustID_txt"
        Me.CustID_txt.ReadOnly = True
        Me.CustID_txt.Size = New System.Drawing.Size(127, 20)
        Me.CustID_txt.TabIndex = 50
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Phone:"
        '
        'Phone_txt
        '
        Me.Phone_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Phone", True))
        Me.Phone_txt.Location = New System.Drawing.Point(67, 114)
        Me.Phone_txt.MaxLength = 50
        Me.Phone_txt.Name = "Phone_txt"
        Me.Phone_txt.Size = New System.Drawing.Size(155, 20)
        Me.Phone_txt.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Customer:"
        '
        'Customer_txt
        '
        Me.Customer_txt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "CustomerName", True))
        Me.Customer_txt.Location = New System.Drawing.Point(67, 60)
        Me.Customer_txt.MaxLength = 100
        Me.Customer_txt.Name = "Customer_txt"
        Me.Customer_txt.Size = New System.Drawing.Size(155, 20)
        Me.Customer_txt.TabIndex = 0
        '
        'Get_ProdGroupsTableAdapter
        '
        Me.Get_ProdGroupsTableAdapter.ClearBeforeFill = True
        '
        'GetProductsbyCustIDBindingSource
        '
        Me.GetProductsbyCustIDBindingSource.DataMember = "Get_Products_by_CustID"
        Me.GetProductsbyCustIDBindingSource.DataSource = Me.DsCustomer1
        '
        'GetCustomerTableAdapter1
        '
        Me.GetCustomerTableAdapter1.ClearBeforeFill = True
        '
        'Get_Contacts_by_CustomerIDTableAdapter1
        '
        Me.Get_Contacts_by_CustomerIDTableAdapter1.ClearBeforeFill = True
        '
        'CustGroupsTableAdapter
        '
        Me.CustGroupsTableAdapter.ClearBeforeFill = True
        '
        'Get_Products_by_CustIDTableAdapter
        '
        Me.Get_Products_by_CustIDTableAdapter.ClearBeforeFill = True
        '
        'Get_Products_by_CustId_ProdGroupTableAdapter
        '
        Me.Get_Products_by_CustId_ProdGroupTableAdapter.ClearBeforeFill = True
        '
        'Get_calls_by_CustIDTableAdapter
        '
        Me.Get_calls_by_CustIDTableAdapter.ClearBeforeFill = True
        '
        'LinksTableAdapter
        '
        Me.LinksTableAdapter.ClearBeforeFill = True
        '
        'AttachmentsTableAdapter
        '
        Me.AttachmentsTableAdapter.ClearBeforeFill = True
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "CustID"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'EmailTo
        '
        Me.EmailTo.DataPropertyName = "EmailTo"
        Me.EmailTo.HeaderText = "EmailTo"
        Me.EmailTo.Name = "EmailTo"
        '
        'EmailFrom
        '
        Me.EmailFrom.DataPropertyName = "EmailFrom"
        Me.EmailFrom.HeaderText = "EmailFrom"
        Me.EmailFrom.Name = "EmailFrom"
        '
        'Subject
        '
        Me.Subject.DataPropertyName = "Subject"
        Me.Subject.HeaderText = "Subject"
        Me.Subject.Name = "Subject"
        '
        'Get_Email_By_CustIDTableAdapter
        '
        Me.Get_Email_By_CustIDTableAdapter.ClearBeforeFill = True
        '
        'EmailHistoryBindingSource
        '
        Me.EmailHistoryBindingSource.DataMember = "EmailHistory"
        Me.EmailHistoryBindingSource.DataSource = Me.DSEmails
        '
        'EmailHistoryTableAdapter
        '
        Me.EmailHistoryTableAdapter.ClearBeforeFill = True
        '
        'ContCustomer
        '
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "ContCustomer"
        Me.Size = New System.Drawing.Size(943, 744)
        Me.TabImage = CType(resources.GetObject("$this.TabImage"), System.Drawing.Image)
        DocumentContainer1.ResumeLayout(False)
        Me.ContDetsTab.ResumeLayout(False)
        Me.ContDets_Pnl.ResumeLayout(False)
        Me.ContDets_Pnl.PerformLayout()
        CType(Me.ContactsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCustomer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ProductsTab.ResumeLayout(False)
        Me.CustHard_Pnl.ResumeLayout(False)
        Me.CustHard_Pnl.PerformLayout()
        CType(Me.MegaDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetProdGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetProductsbyCustIdProdGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CallHistoryTab.ResumeLayout(False)
        Me.CallHistoryPnl.ResumeLayout(False)
        Me.CallHistoryPnl.PerformLayout()
        CType(Me.MegaDataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetcallsbyCustIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.AttachTab.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.MegaDataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttachmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        Me.LinkTab.ResumeLayout(False)
        Me.pnlLink.ResumeLayout(False)
        Me.pnlLink.PerformLayout()
        CType(Me.MegaDataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip5.ResumeLayout(False)
        Me.ToolStrip5.PerformLayout()
        Me.EmailTab.ResumeLayout(False)
        Me.pnlEmails.ResumeLayout(False)
        Me.pnlEmails.PerformLayout()
        Me.ToolStrip7.ResumeLayout(False)
        Me.ToolStrip7.PerformLayout()
        CType(Me.MegaDataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetEmailByCustIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSEmails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTabs.ResumeLayout(False)
        CType(Me.GetSLAsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSLAConfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GrpAddtional.ResumeLayout(False)
        Me.GrpCustomer.ResumeLayout(False)
        Me.GrpCustomer.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetProductsbyCustIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
