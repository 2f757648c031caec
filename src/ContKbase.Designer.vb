<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContKbase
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContKbase))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DocumentContainer1 As TD.SandDock.DocumentContainer
        Me.AttachTab = New TD.SandDock.TabbedDocument
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.MegaDataGridView2 = New LorriLix.MegaDataGridView
        Me.AttachNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttachmentsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.KBase = New LorriLix.KBase
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip
        Me.btnOpen = New System.Windows.Forms.ToolStripButton
        Me.btnAdd = New System.Windows.Forms.ToolStripButton
        Me.btnDelete = New System.Windows.Forms.ToolStripButton
        Me.LinkTab = New TD.SandDock.TabbedDocument
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.MegaDataGridView1 = New LorriLix.MegaDataGridView
        Me.Type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LinkIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CallIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KBIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LinksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip
        Me.btnOpenLink = New System.Windows.Forms.ToolStripButton
        Me.btnAddLink = New System.Windows.Forms.ToolStripSplitButton
        Me.mnuLinkCall = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLinkCustomer = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuLinkKB = New System.Windows.Forms.ToolStripMenuItem
        Me.btnDeleteLink = New System.Windows.Forms.ToolStripButton
        Me.SandDockManager1 = New TD.SandDock.SandDockManager
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.AttachName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AttachmentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.KbaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtcreatedby = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDateCreated = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.txtHeading = New System.Windows.Forms.TextBox
        Me.txtKbaseID = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.btnSaveClose = New System.Windows.Forms.ToolStripButton
        Me.btnEditKB = New System.Windows.Forms.ToolStripButton
        Me.btnCancel = New System.Windows.Forms.ToolStripButton
        Me.btnPrint = New System.Windows.Forms.ToolStripButton
        Me.KbaseTableAdapter = New LorriLix.KBaseTableAdapters.KbaseTableAdapter
        Me.LinksTableAdapter = New LorriLix.KBaseTableAdapters.LinksTableAdapter
        Me.AttachmentsTableAdapter = New LorriLix.KBaseTableAdapters.AttachmentsTableAdapter
        DocumentContainer1 = New TD.SandDock.DocumentContainer
        DocumentContainer1.SuspendLayout()
        Me.AttachTab.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.MegaDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AttachmentsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip6.SuspendLayout()
        Me.LinkTab.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.AttachmentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.KbaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DocumentContainer1
        '
        DocumentContainer1.Controls.Add(Me.AttachTab)
        DocumentContainer1.Controls.Add(Me.LinkTab)
        DocumentContainer1.LayoutSystem = New TD.SandDock.SplitLayoutSystem(776, 218, System.Windows.Forms.Orientation.Horizontal, New TD.SandDock.LayoutSystemBase() {New TD.SandDock.DocumentLayoutSystem(776, 218, New TD.SandDock.DockControl() {Me.AttachTab, Me.LinkTab}, Me.AttachTab)})
        DocumentContainer1.Location = New System.Drawing.Point(0, 0)
        DocumentContainer1.Manager = Me.SandDockManager1
        DocumentContainer1.Name = "DocumentContainer1"
        DocumentContainer1.Size = New System.Drawing.Size(778, 220)
        DocumentContainer1.TabIndex = 3
        '
        'AttachTab
        '
        Me.AttachTab.AllowClose = False
        Me.AttachTab.Controls.Add(Me.Panel3)
        Me.AttachTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.AttachTab.Guid = New System.Guid("6365c7bb-e8c6-466f-b99e-be0557e10e6a")
        Me.AttachTab.Location = New System.Drawing.Point(1, 21)
        Me.AttachTab.Name = "AttachTab"
        Me.AttachTab.Size = New System.Drawing.Size(776, 198)
        Me.AttachTab.TabIndex = 0
        Me.AttachTab.Text = "Attachments"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.MegaDataGridView2)
        Me.Panel3.Controls.Add(Me.ToolStrip6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(776, 198)
        Me.Panel3.TabIndex = 0
        '
        'MegaDataGridView2
        '
        Me.MegaDataGridView2.AllowUserToAddRows = False
        Me.MegaDataGridView2.AllowUserToDeleteRows = False
        Me.MegaDataGridView2.AllowUserToOrderColumns = True
        Me.MegaDataGridView2.AllowUserToResizeRows = False
        Me.MegaDataGridView2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MegaDataGridView2.AutoGenerateColumns = False
        Me.MegaDataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.MegaDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AttachNameDataGridViewTextBoxColumn})
        Me.MegaDataGridView2.DataSource = Me.AttachmentsBindingSource
        Me.MegaDataGridView2.Location = New System.Drawing.Point(18, 36)
        Me.MegaDataGridView2.MultiSelect = False
        Me.MegaDataGridView2.Name = "MegaDataGridView2"
        Me.MegaDataGridView2.ReadOnly = True
        Me.MegaDataGridView2.RowHeadersVisible = False
        Me.MegaDataGridView2.RowTemplate.Height = 18
        Me.MegaDataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView2.Size = New System.Drawing.Size(744, 150)
        Me.MegaDataGridView2.TabIndex = 13
        '
        'AttachNameDataGridViewTextBoxColumn
        '
        Me.AttachNameDataGridViewTextBoxColumn.DataPropertyName = "AttachName"
        Me.AttachNameDataGridViewTextBoxColumn.HeaderText = "Attachment"
        Me.AttachNameDataGridViewTextBoxColumn.Name = "AttachNameDataGridViewTextBoxColumn"
        Me.AttachNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AttachmentsBindingSource1
        '
        Me.AttachmentsBindingSource1.DataMember = "Attachments"
        Me.AttachmentsBindingSource1.DataSource = Me.KBase
        '
        'KBase
        '
        Me.KBase.DataSetName = "KBase"
        Me.KBase.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStrip6
        '
        Me.ToolStrip6.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpen, Me.btnAdd, Me.btnDelete})
        Me.ToolStrip6.Location = New System.Drawing.Point(16, 9)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.Size = New System.Drawing.Size(167, 25)
        Me.ToolStrip6.TabIndex = 12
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
        Me.LinkTab.Controls.Add(Me.Panel4)
        Me.LinkTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.LinkTab.Guid = New System.Guid("88014029-5ddd-496b-9e9c-21c5ee602781")
        Me.LinkTab.Location = New System.Drawing.Point(1, 21)
        Me.LinkTab.Name = "LinkTab"
        Me.LinkTab.Size = New System.Drawing.Size(776, 198)
        Me.LinkTab.TabIndex = 1
        Me.LinkTab.Text = "Links"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.MegaDataGridView1)
        Me.Panel4.Controls.Add(Me.ToolStrip4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(776, 198)
        Me.Panel4.TabIndex = 1
        '
        'MegaDataGridView1
        '
        Me.MegaDataGridView1.AllowUserToAddRows = False
        Me.MegaDataGridView1.AllowUserToDeleteRows = False
        Me.MegaDataGridView1.AllowUserToOrderColumns = True
        Me.MegaDataGridView1.AllowUserToResizeRows = False
        Me.MegaDataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MegaDataGridView1.AutoGenerateColumns = False
        Me.MegaDataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.MegaDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Type, Me.ID, Me.Description, Me.LinkIDDataGridViewTextBoxColumn, Me.CustIDDataGridViewTextBoxColumn, Me.CallIDDataGridViewTextBoxColumn, Me.KBIDDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.IDDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn})
        Me.MegaDataGridView1.DataSource = Me.LinksBindingSource
        Me.MegaDataGridView1.Location = New System.Drawing.Point(18, 37)
        Me.MegaDataGridView1.MultiSelect = False
        Me.MegaDataGridView1.Name = "MegaDataGridView1"
        Me.MegaDataGridView1.ReadOnly = True
        Me.MegaDataGridView1.RowHeadersVisible = False
        Me.MegaDataGridView1.RowTemplate.Height = 18
        Me.MegaDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView1.Size = New System.Drawing.Size(743, 144)
        Me.MegaDataGridView1.TabIndex = 13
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
        DataGridViewCellStyle5.Format = "000000"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.ID.DefaultCellStyle = DataGridViewCellStyle5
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
        'LinkIDDataGridViewTextBoxColumn
        '
        Me.LinkIDDataGridViewTextBoxColumn.DataPropertyName = "LinkID"
        Me.LinkIDDataGridViewTextBoxColumn.HeaderText = "LinkID"
        Me.LinkIDDataGridViewTextBoxColumn.Name = "LinkIDDataGridViewTextBoxColumn"
        Me.LinkIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustIDDataGridViewTextBoxColumn
        '
        Me.CustIDDataGridViewTextBoxColumn.DataPropertyName = "CustID"
        Me.CustIDDataGridViewTextBoxColumn.HeaderText = "CustID"
        Me.CustIDDataGridViewTextBoxColumn.Name = "CustIDDataGridViewTextBoxColumn"
        Me.CustIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallIDDataGridViewTextBoxColumn
        '
        Me.CallIDDataGridViewTextBoxColumn.DataPropertyName = "CallID"
        Me.CallIDDataGridViewTextBoxColumn.HeaderText = "CallID"
        Me.CallIDDataGridViewTextBoxColumn.Name = "CallIDDataGridViewTextBoxColumn"
        Me.CallIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KBIDDataGridViewTextBoxColumn
        '
        Me.KBIDDataGridViewTextBoxColumn.DataPropertyName = "KBID"
        Me.KBIDDataGridViewTextBoxColumn.HeaderText = "KBID"
        Me.KBIDDataGridViewTextBoxColumn.Name = "KBIDDataGridViewTextBoxColumn"
        Me.KBIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LinksBindingSource
        '
        Me.LinksBindingSource.DataMember = "Links"
        Me.LinksBindingSource.DataSource = Me.KBase
        '
        'ToolStrip4
        '
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnOpenLink, Me.btnAddLink, Me.btnDeleteLink})
        Me.ToolStrip4.Location = New System.Drawing.Point(14, 9)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(179, 25)
        Me.ToolStrip4.TabIndex = 12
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
        Me.SandDockManager1.DockSystemContainer = Me.Panel2
        Me.SandDockManager1.OwnerForm = Nothing
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(DocumentContainer1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 420)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(778, 220)
        Me.Panel2.TabIndex = 1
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
        Me.AttachmentsBindingSource.DataSource = Me.KBase
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtcreatedby)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtDateCreated)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtDescription)
        Me.Panel1.Controls.Add(Me.txtHeading)
        Me.Panel1.Controls.Add(Me.txtKbaseID)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(778, 420)
        Me.Panel1.TabIndex = 0
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KbaseBindingSource, "AmendedBy", True))
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(605, 90)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(145, 20)
        Me.TextBox4.TabIndex = 4
        '
        'KbaseBindingSource
        '
        Me.KbaseBindingSource.DataMember = "Kbase"
        Me.KbaseBindingSource.DataSource = Me.KBase
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(602, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Amended By:"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KbaseBindingSource, "AmendedOn", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "g"))
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(456, 90)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(143, 20)
        Me.TextBox3.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(453, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Date Amended:"
        '
        'txtcreatedby
        '
        Me.txtcreatedby.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KbaseBindingSource, "CreatedBy", True))
        Me.txtcreatedby.Enabled = False
        Me.txtcreatedby.Location = New System.Drawing.Point(166, 90)
        Me.txtcreatedby.Name = "txtcreatedby"
        Me.txtcreatedby.Size = New System.Drawing.Size(145, 20)
        Me.txtcreatedby.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(163, 74)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Created By:"
        '
        'txtDateCreated
        '
        Me.txtDateCreated.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KbaseBindingSource, "CreatedOn", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "g"))
        Me.txtDateCreated.Enabled = False
        Me.txtDateCreated.Location = New System.Drawing.Point(17, 90)
        Me.txtDateCreated.Name = "txtDateCreated"
        Me.txtDateCreated.Size = New System.Drawing.Size(143, 20)
        Me.txtDateCreated.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Date Created:"
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KbaseBindingSource, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(17, 190)
        Me.txtDescription.MaxLength = 4000
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(746, 210)
        Me.txtDescription.TabIndex = 6
        '
        'txtHeading
        '
        Me.txtHeading.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHeading.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KbaseBindingSource, "Heading", True))
        Me.txtHeading.Location = New System.Drawing.Point(17, 137)
        Me.txtHeading.MaxLength = 100
        Me.txtHeading.Name = "txtHeading"
        Me.txtHeading.Size = New System.Drawing.Size(733, 20)
        Me.txtHeading.TabIndex = 5
        '
        'txtKbaseID
        '
        Me.txtKbaseID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KbaseBindingSource, "KB_ID", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "000000"))
        Me.txtKbaseID.Enabled = False
        Me.txtKbaseID.Location = New System.Drawing.Point(17, 48)
        Me.txtKbaseID.Name = "txtKbaseID"
        Me.txtKbaseID.Size = New System.Drawing.Size(100, 20)
        Me.txtKbaseID.TabIndex = 0
        Me.txtKbaseID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 174)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Description:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Heading:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Knowledge Base ID:"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave, Me.btnSaveClose, Me.btnEditKB, Me.btnCancel, Me.btnPrint})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(778, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnSave
        '
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(51, 22)
        Me.btnSave.Text = "Save"
        '
        'btnSaveClose
        '
        Me.btnSaveClose.Image = CType(resources.GetObject("btnSaveClose.Image"), System.Drawing.Image)
        Me.btnSaveClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSaveClose.Name = "btnSaveClose"
        Me.btnSaveClose.Size = New System.Drawing.Size(83, 22)
        Me.btnSaveClose.Text = "Save & Close"
        '
        'btnEditKB
        '
        Me.btnEditKB.Image = CType(resources.GetObject("btnEditKB.Image"), System.Drawing.Image)
        Me.btnEditKB.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditKB.Name = "btnEditKB"
        Me.btnEditKB.Size = New System.Drawing.Size(45, 22)
        Me.btnEditKB.Text = "Edit"
        '
        'btnCancel
        '
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(59, 22)
        Me.btnCancel.Text = "Cancel"
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(90, 22)
        Me.btnPrint.Text = "Print Preview"
        '
        'KbaseTableAdapter
        '
        Me.KbaseTableAdapter.ClearBeforeFill = True
        '
        'LinksTableAdapter
        '
        Me.LinksTableAdapter.ClearBeforeFill = True
        '
        'AttachmentsTableAdapter
        '
        Me.AttachmentsTableAdapter.ClearBeforeFill = True
        '
        'ContKbase
        '
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ContKbase"
        Me.Size = New System.Drawing.Size(778, 640)
        Me.TabImage = CType(resources.GetObject("$this.TabImage"), System.Drawing.Image)
        DocumentContainer1.ResumeLayout(False)
        Me.AttachTab.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.MegaDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AttachmentsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        Me.LinkTab.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.AttachmentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.KbaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtHeading As System.Windows.Forms.TextBox
    Friend WithEvents txtKbaseID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents KbaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KBase As LorriLix.KBase
    Friend WithEvents KbaseTableAdapter As LorriLix.KBaseTableAdapters.KbaseTableAdapter
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtcreatedby As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDateCreated As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSaveClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents AttachTab As TD.SandDock.TabbedDocument
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents SandDockManager1 As TD.SandDock.SandDockManager
    Friend WithEvents LinkTab As TD.SandDock.TabbedDocument
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnOpenLink As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAddLink As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents mnuLinkCall As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLinkCustomer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLinkKB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDeleteLink As System.Windows.Forms.ToolStripButton
    Friend WithEvents MegaDataGridView1 As LorriLix.MegaDataGridView
    Friend WithEvents LinksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinksTableAdapter As LorriLix.KBaseTableAdapters.LinksTableAdapter
    Friend WithEvents ToolStrip6 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents MegaDataGridView2 As LorriLix.MegaDataGridView
    Friend WithEvents AttachName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttachmentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AttachmentsTableAdapter As LorriLix.KBaseTableAdapters.AttachmentsTableAdapter
    Friend WithEvents Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttachNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AttachmentsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents LinkIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KBIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnEditKB As System.Windows.Forms.ToolStripButton
End Class
