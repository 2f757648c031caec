<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContCustomers
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContCustomers))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PanelImport = New System.Windows.Forms.Panel
        Me.CustomersBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCustomers1 = New LorriLix.DSCustomers
        Me.Selected_results = New System.Windows.Forms.ToolStrip
        Me.All_cmd = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.cmdOpenCall = New System.Windows.Forms.ToolStripButton
        Me.cmdNewCustomer = New System.Windows.Forms.ToolStripButton
        Me.cmdCreateCall = New System.Windows.Forms.ToolStripButton
        Me.cboCustGroup = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.Filter_txt = New System.Windows.Forms.ToolStripTextBox
        Me.btnRunFilter = New System.Windows.Forms.ToolStripButton
        Me.Count_lbl = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdImportCustomers = New System.Windows.Forms.ToolStripButton
        Me.ToolStripDeleteCustomer = New System.Windows.Forms.ToolStripButton
        Me.CustGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCustomer = New LorriLix.DSCustomer
        Me.GetCustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetCustomerTableAdapter1 = New LorriLix.DSCustomerTableAdapters.GetCustomerTableAdapter
        Me.CustGroupsTableAdapter = New LorriLix.DSCustomersTableAdapters.CustGroupsTableAdapter
        Me.CustomersTableAdapter = New LorriLix.DSCustomersTableAdapters.CustomersTableAdapter
        Me.GetContactsbyCustomerIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Get_Contacts_by_CustomerIDTableAdapter = New LorriLix.DSCustomersTableAdapters.Get_Contacts_by_CustomerIDTableAdapter
        Me.DSSLAConfig = New LorriLix.DSSLAConfig
        Me.GetSLAsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GetSLAsTableAdapter = New LorriLix.DSSLAConfigTableAdapters.GetSLAsTableAdapter
        Me.ToolStripAccept = New System.Windows.Forms.ToolStripButton
        Me.ToolStripAbandon = New System.Windows.Forms.ToolStripButton
        Me.MegaDataGridView1 = New LorriLix.MegaDataGridView
        Me.CustomerName1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Manger1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Phone1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Mobile1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Email1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fax1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WEb1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupID1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLAID1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Notes1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Add1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Add2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Add3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Add4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Add5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom110 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom111 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom112 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom113 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom114 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom115 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom116 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom117 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom118 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom119 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Custom120 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactPhone = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactMobile = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactEmail = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomersDataGrid = New LorriLix.MegaDataGridView
        Me.PaddedCustID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Address1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Address2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Address3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Address4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Address5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Phone = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Email = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SLA_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.PanelImport.SuspendLayout()
        CType(Me.CustomersBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCustomers1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Selected_results.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.CustGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetCustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetContactsbyCustomerIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSSLAConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetSLAsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.Controls.Add(Me.PanelImport)
        Me.Panel1.Controls.Add(Me.CustomersDataGrid)
        Me.Panel1.Controls.Add(Me.Selected_results)
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(815, 597)
        Me.Panel1.TabIndex = 0
        '
        'PanelImport
        '
        Me.PanelImport.Controls.Add(Me.Panel2)
        Me.PanelImport.Controls.Add(Me.MegaDataGridView1)
        Me.PanelImport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelImport.Location = New System.Drawing.Point(0, 50)
        Me.PanelImport.Name = "PanelImport"
        Me.PanelImport.Size = New System.Drawing.Size(815, 547)
        Me.PanelImport.TabIndex = 41
        Me.PanelImport.Visible = False
        '
        'CustomersBindingSource1
        '
        Me.CustomersBindingSource1.DataMember = "Customers"
        Me.CustomersBindingSource1.DataSource = Me.CustomersBindingSource
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataSource = Me.DSCustomers1
        Me.CustomersBindingSource.Position = 0
        '
        'DSCustomers1
        '
        Me.DSCustomers1.DataSetName = "DSCustomers"
        Me.DSCustomers1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Selected_results
        '
        Me.Selected_results.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.All_cmd})
        Me.Selected_results.Location = New System.Drawing.Point(0, 25)
        Me.Selected_results.Name = "Selected_results"
        Me.Selected_results.Size = New System.Drawing.Size(815, 25)
        Me.Selected_results.TabIndex = 39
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdOpenCall, Me.cmdNewCustomer, Me.cmdCreateCall, Me.cboCustGroup, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.ToolStripLabel2, Me.Filter_txt, Me.btnRunFilter, Me.Count_lbl, Me.ToolStripSeparator2, Me.cmdImportCustomers, Me.ToolStripDeleteCustomer, Me.ToolStripAccept, Me.ToolStripAbandon})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(815, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'cmdOpenCall
        '
        Me.cmdOpenCall.Image = CType(resources.GetObject("cmdOpenCall.Image"), System.Drawing.Image)
        Me.cmdOpenCall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdOpenCall.Name = "cmdOpenCall"
        Me.cmdOpenCall.Size = New System.Drawing.Size(53, 22)
        Me.cmdOpenCall.Text = "Open"
        '
        'cmdNewCustomer
        '
        Me.cmdNewCustomer.Image = CType(resources.GetObject("cmdNewCustomer.Image"), System.Drawing.Image)
        Me.cmdNewCustomer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdNewCustomer.Name = "cmdNewCustomer"
        Me.cmdNewCustomer.Size = New System.Drawing.Size(97, 22)
        Me.cmdNewCustomer.Text = "New Customer"
        '
        'cmdCreateCall
        '
        Me.cmdCreateCall.Image = CType(resources.GetObject("cmdCreateCall.Image"), System.Drawing.Image)
        Me.cmdCreateCall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdCreateCall.Name = "cmdCreateCall"
        Me.cmdCreateCall.Size = New System.Drawing.Size(80, 22)
        Me.cmdCreateCall.Text = "Create Call"
        '
        'cboCustGroup
        '
        Me.cboCustGroup.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.cboCustGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustGroup.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cboCustGroup.Name = "cboCustGroup"
        Me.cboCustGroup.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripLabel1.Text = "Group:"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel2.Text = "Filter:"
        '
        'Filter_txt
        '
        Me.Filter_txt.Name = "Filter_txt"
        Me.Filter_txt.TextBox.MinimumSize = New System.Drawing.Size(150, 0)
        Me.Filter_txt.Size = New System.Drawing.Size(150, 25)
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
        Me.Count_lbl.Size = New System.Drawing.Size(58, 22)
        Me.Count_lbl.Text = "Customers"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'cmdImportCustomers
        '
        Me.cmdImportCustomers.Image = CType(resources.GetObject("cmdImportCustomers.Image"), System.Drawing.Image)
        Me.cmdImportCustomers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdImportCustomers.Name = "cmdImportCustomers"
        Me.cmdImportCustomers.Size = New System.Drawing.Size(113, 22)
        Me.cmdImportCustomers.Text = "Import Customers"
        Me.cmdImportCustomers.Visible = False
        '
        'ToolStripDeleteCustomer
        '
        Me.ToolStripDeleteCustomer.Image = CType(resources.GetObject("ToolStripDeleteCustomer.Image"), System.Drawing.Image)
        Me.ToolStripDeleteCustomer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDeleteCustomer.Name = "ToolStripDeleteCustomer"
        Me.ToolStripDeleteCustomer.Size = New System.Drawing.Size(120, 20)
        Me.ToolStripDeleteCustomer.Text = "Delete Customer(s)"
        Me.ToolStripDeleteCustomer.Visible = False
        '
        'CustGroupsBindingSource
        '
        Me.CustGroupsBindingSource.DataMember = "CustGroups"
        Me.CustGroupsBindingSource.DataSource = Me.CustomersBindingSource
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
        'GetCustomerTableAdapter1
        '
        Me.GetCustomerTableAdapter1.ClearBeforeFill = True
        '
        'CustGroupsTableAdapter
        '
        Me.CustGroupsTableAdapter.ClearBeforeFill = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'GetContactsbyCustomerIDBindingSource
        '
        Me.GetContactsbyCustomerIDBindingSource.DataMember = "Get_Contacts_by_CustomerID"
        Me.GetContactsbyCustomerIDBindingSource.DataSource = Me.DSCustomers1
        '
        'Get_Contacts_by_CustomerIDTableAdapter
        '
        Me.Get_Contacts_by_CustomerIDTableAdapter.ClearBeforeFill = True
        '
        'DSSLAConfig
        '
        Me.DSSLAConfig.DataSetName = "DSSLAConfig"
        Me.DSSLAConfig.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetSLAsBindingSource
        '
        Me.GetSLAsBindingSource.DataMember = "GetSLAs"
        Me.GetSLAsBindingSource.DataSource = Me.DSSLAConfig
        '
        'GetSLAsTableAdapter
        '
        Me.GetSLAsTableAdapter.ClearBeforeFill = True
        '
        'ToolStripAccept
        '
        Me.ToolStripAccept.Image = CType(resources.GetObject("ToolStripAccept.Image"), System.Drawing.Image)
        Me.ToolStripAccept.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripAccept.Name = "ToolStripAccept"
        Me.ToolStripAccept.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripAccept.Text = "Accept"
        Me.ToolStripAccept.Visible = False
        '
        'ToolStripAbandon
        '
        Me.ToolStripAbandon.Image = CType(resources.GetObject("ToolStripAbandon.Image"), System.Drawing.Image)
        Me.ToolStripAbandon.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripAbandon.Name = "ToolStripAbandon"
        Me.ToolStripAbandon.Size = New System.Drawing.Size(70, 22)
        Me.ToolStripAbandon.Text = "Abandon"
        Me.ToolStripAbandon.Visible = False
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
        Me.MegaDataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.MegaDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CustomerName1, Me.Manger1, Me.Phone1, Me.Mobile1, Me.Email1, Me.Fax1, Me.WEb1, Me.GroupID1, Me.SLAID1, Me.Notes1, Me.Add1, Me.Add2, Me.Add3, Me.Add4, Me.Add5, Me.Custom11, Me.Custom12, Me.Custom13, Me.Custom14, Me.Custom15, Me.Custom16, Me.Custom17, Me.Custom18, Me.Custom19, Me.Custom110, Me.Custom111, Me.Custom112, Me.Custom113, Me.Custom114, Me.Custom115, Me.Custom116, Me.Custom117, Me.Custom118, Me.Custom119, Me.Custom120, Me.ContactName, Me.ContactPhone, Me.ContactMobile, Me.ContactEmail})
        Me.MegaDataGridView1.Location = New System.Drawing.Point(0, 43)
        Me.MegaDataGridView1.MultiSelect = False
        Me.MegaDataGridView1.Name = "MegaDataGridView1"
        Me.MegaDataGridView1.ReadOnly = True
        Me.MegaDataGridView1.RowHeadersVisible = False
        Me.MegaDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView1.Size = New System.Drawing.Size(815, 504)
        Me.MegaDataGridView1.TabIndex = 0
        '
        'CustomerName1
        '
        Me.CustomerName1.HeaderText = "Customer Name"
        Me.CustomerName1.Name = "CustomerName1"
        Me.CustomerName1.ReadOnly = True
        '
        'Manger1
        '
        Me.Manger1.HeaderText = "Manager"
        Me.Manger1.Name = "Manger1"
        Me.Manger1.ReadOnly = True
        '
        'Phone1
        '
        Me.Phone1.HeaderText = "Phone"
        Me.Phone1.Name = "Phone1"
        Me.Phone1.ReadOnly = True
        '
        'Mobile1
        '
        Me.Mobile1.HeaderText = "Mobile\Cell"
        Me.Mobile1.Name = "Mobile1"
        Me.Mobile1.ReadOnly = True
        '
        'Email1
        '
        Me.Email1.HeaderText = "Email"
        Me.Email1.Name = "Email1"
        Me.Email1.ReadOnly = True
        '
        'Fax1
        '
        Me.Fax1.HeaderText = "Fax"
        Me.Fax1.Name = "Fax1"
        Me.Fax1.ReadOnly = True
        '
        'WEb1
        '
        Me.WEb1.HeaderText = "Web"
        Me.WEb1.Name = "WEb1"
        Me.WEb1.ReadOnly = True
        '
        'GroupID1
        '
        Me.GroupID1.HeaderText = "Group ID"
        Me.GroupID1.Name = "GroupID1"
        Me.GroupID1.ReadOnly = True
        '
        'SLAID1
        '
        Me.SLAID1.HeaderText = "Service Level"
        Me.SLAID1.Name = "SLAID1"
        Me.SLAID1.ReadOnly = True
        '
        'Notes1
        '
        Me.Notes1.HeaderText = "Notes"
        Me.Notes1.Name = "Notes1"
        Me.Notes1.ReadOnly = True
        '
        'Add1
        '
        Me.Add1.HeaderText = "Address1"
        Me.Add1.Name = "Add1"
        Me.Add1.ReadOnly = True
        '
        'Add2
        '
        Me.Add2.HeaderText = "Address2"
        Me.Add2.Name = "Add2"
        Me.Add2.ReadOnly = True
        '
        'Add3
        '
        Me.Add3.HeaderText = "Address3"
        Me.Add3.Name = "Add3"
        Me.Add3.ReadOnly = True
        '
        'Add4
        '
        Me.Add4.HeaderText = "Address4"
        Me.Add4.Name = "Add4"
        Me.Add4.ReadOnly = True
        '
        'Add5
        '
        Me.Add5.HeaderText = "Address5"
        Me.Add5.Name = "Add5"
        Me.Add5.ReadOnly = True
        '
        'Custom11
        '
        Me.Custom11.HeaderText = "Custom1"
        Me.Custom11.Name = "Custom11"
        Me.Custom11.ReadOnly = True
        '
        'Custom12
        '
        Me.Custom12.HeaderText = "Custom2"
        Me.Custom12.Name = "Custom12"
        Me.Custom12.ReadOnly = True
        '
        'Custom13
        '
        Me.Custom13.HeaderText = "Custom3"
        Me.Custom13.Name = "Custom13"
        Me.Custom13.ReadOnly = True
        '
        'Custom14
        '
        Me.Custom14.HeaderText = "Custom4"
        Me.Custom14.Name = "Custom14"
        Me.Custom14.ReadOnly = True
        '
        'Custom15
        '
        Me.Custom15.HeaderText = "Custom5"
        Me.Custom15.Name = "Custom15"
        Me.Custom15.ReadOnly = True
        '
        'Custom16
        '
        Me.Custom16.HeaderText = "Custom6"
        Me.Custom16.Name = "Custom16"
        Me.Custom16.ReadOnly = True
        '
        'Custom17
        '
        Me.Custom17.HeaderText = "Custom7"
        Me.Custom17.Name = "Custom17"
        Me.Custom17.ReadOnly = True
        '
        'Custom18
        '
        Me.Custom18.HeaderText = "Custom8"
        Me.Custom18.Name = "Custom18"
        Me.Custom18.ReadOnly = True
        '
        'Custom19
        '
        Me.Custom19.HeaderText = "Custom9"
        Me.Custom19.Name = "Custom19"
        Me.Custom19.ReadOnly = True
        '
        'Custom110
        '
        Me.Custom110.HeaderText = "Custom10"
        Me.Custom110.Name = "Custom110"
        Me.Custom110.ReadOnly = True
        '
        'Custom111
        '
        Me.Custom111.HeaderText = "Custom11"
        Me.Custom111.Name = "Custom111"
        Me.Custom111.ReadOnly = True
        '
        'Custom112
        '
        Me.Custom112.HeaderText = "Custom12"
        Me.Custom112.Name = "Custom112"
        Me.Custom112.ReadOnly = True
        '
        'Custom113
        '
        Me.Custom113.HeaderText = "Column13"
        Me.Custom113.Name = "Custom113"
        Me.Custom113.ReadOnly = True
        '
        'Custom114
        '
        Me.Custom114.HeaderText = "Column14"
        Me.Custom114.Name = "Custom114"
        Me.Custom114.ReadOnly = True
        '
        'Custom115
        '
        Me.Custom115.HeaderText = "Column15"
        Me.Custom115.Name = "Custom115"
        Me.Custom115.ReadOnly = True
        '
        'Custom116
        '
        Me.Custom116.HeaderText = "Column16"
        Me.Custom116.Name = "Custom116"
        Me.Custom116.ReadOnly = True
        '
        'Custom117
        '
        Me.Custom117.HeaderText = "Column17"
        Me.Custom117.Name = "Custom117"
        Me.Custom117.ReadOnly = True
        '
        'Custom118
        '
        Me.Custom118.HeaderText = "Column18"
        Me.Custom118.Name = "Custom118"
        Me.Custom118.ReadOnly = True
        '
        'Custom119
        '
        Me.Custom119.HeaderText = "Column19"
        Me.Custom119.Name = "Custom119"
        Me.Custom119.ReadOnly = True
        '
        'Custom120
        '
        Me.Custom120.HeaderText = "Column20"
        Me.Custom120.Name = "Custom120"
        Me.Custom120.ReadOnly = True
        '
        'ContactName
        '
        Me.ContactName.HeaderText = "Contact Name"
        Me.ContactName.Name = "ContactName"
        Me.ContactName.ReadOnly = True
        '
        'ContactPhone
        '
        Me.ContactPhone.HeaderText = "Contact Phone"
        Me.ContactPhone.Name = "ContactPhone"
        Me.ContactPhone.ReadOnly = True
        '
        'ContactMobile
        '
        Me.ContactMobile.HeaderText = "Contact Mobile\Cell"
        Me.ContactMobile.Name = "ContactMobile"
        Me.ContactMobile.ReadOnly = True
        '
        'ContactEmail
        '
        Me.ContactEmail.HeaderText = "Contact Email"
        Me.ContactEmail.Name = "ContactEmail"
        Me.ContactEmail.ReadOnly = True
        '
        'CustomersDataGrid
        '
        Me.CustomersDataGrid.AllowUserToAddRows = False
        Me.CustomersDataGrid.AllowUserToDeleteRows = False
        Me.CustomersDataGrid.AllowUserToOrderColumns = True
        Me.CustomersDataGrid.AllowUserToResizeRows = False
        Me.CustomersDataGrid.AutoGenerateColumns = False
        Me.CustomersDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CustomersDataGrid.BackgroundColor = System.Drawing.Color.White
        Me.CustomersDataGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CustomersDataGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomersDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.CustomersDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomersDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaddedCustID, Me.CustomerName, Me.Address1, Me.Address2, Me.Address3, Me.Address4, Me.Address5, Me.Phone, Me.Email, Me.SLA_ID})
        Me.CustomersDataGrid.DataSource = Me.CustomersBindingSource1
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomersDataGrid.DefaultCellStyle = DataGridViewCellStyle3
        Me.CustomersDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomersDataGrid.Location = New System.Drawing.Point(0, 50)
        Me.CustomersDataGrid.MultiSelect = False
        Me.CustomersDataGrid.Name = "CustomersDataGrid"
        Me.CustomersDataGrid.ReadOnly = True
        Me.CustomersDataGrid.RowHeadersVisible = False
        Me.CustomersDataGrid.RowTemplate.Height = 18
        Me.CustomersDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomersDataGrid.Size = New System.Drawing.Size(815, 547)
        Me.CustomersDataGrid.TabIndex = 40
        '
        'PaddedCustID
        '
        Me.PaddedCustID.DataPropertyName = "PaddedCustID"
        Me.PaddedCustID.FillWeight = 50.0!
        Me.PaddedCustID.HeaderText = "Cust ID"
        Me.PaddedCustID.Name = "PaddedCustID"
        Me.PaddedCustID.ReadOnly = True
        '
        'CustomerName
        '
        Me.CustomerName.DataPropertyName = "CustomerName"
        Me.CustomerName.FillWeight = 130.0!
        Me.CustomerName.HeaderText = "Customer Name"
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.ReadOnly = True
        '
        'Address1
        '
        Me.Address1.DataPropertyName = "Address1"
        Me.Address1.HeaderText = "Address 1"
        Me.Address1.Name = "Address1"
        Me.Address1.ReadOnly = True
        '
        'Address2
        '
        Me.Address2.DataPropertyName = "Address2"
        Me.Address2.HeaderText = "Address 2"
        Me.Address2.Name = "Address2"
        Me.Address2.ReadOnly = True
        '
        'Address3
        '
        Me.Address3.DataPropertyName = "Address3"
        Me.Address3.HeaderText = "Address 3"
        Me.Address3.Name = "Address3"
        Me.Address3.ReadOnly = True
        '
        'Address4
        '
        Me.Address4.DataPropertyName = "Address4"
        Me.Address4.HeaderText = "Address 4"
        Me.Address4.Name = "Address4"
        Me.Address4.ReadOnly = True
        '
        'Address5
        '
        Me.Address5.DataPropertyName = "Address5"
        Me.Address5.HeaderText = "Address 5"
        Me.Address5.Name = "Address5"
        Me.Address5.ReadOnly = True
        '
        'Phone
        '
        Me.Phone.DataPropertyName = "Phone"
        Me.Phone.HeaderText = "Phone Number"
        Me.Phone.Name = "Phone"
        Me.Phone.ReadOnly = True
        '
        'Email
        '
        Me.Email.DataPropertyName = "Email"
        Me.Email.HeaderText = "Email"
        Me.Email.Name = "Email"
        Me.Email.ReadOnly = True
        '
        'SLA_ID
        '
        Me.SLA_ID.DataPropertyName = "SLA_ID"
        Me.SLA_ID.FillWeight = 1.0!
        Me.SLA_ID.HeaderText = "SLA_ID"
        Me.SLA_ID.Name = "SLA_ID"
        Me.SLA_ID.ReadOnly = True
        Me.SLA_ID.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(815, 40)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(789, 37)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please check through the information below. If you are happy then select 'Accept'" & _
            ". If something is incorrect then select 'Abandon' and amend your import file acco" & _
            "rdingly."
        '
        'ContCustomers
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ContCustomers"
        Me.Size = New System.Drawing.Size(815, 597)
        Me.TabImage = CType(resources.GetObject("$this.TabImage"), System.Drawing.Image)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelImport.ResumeLayout(False)
        CType(Me.CustomersBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCustomers1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Selected_results.ResumeLayout(False)
        Me.Selected_results.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.CustGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetCustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetContactsbyCustomerIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSSLAConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetSLAsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents cmdOpenCall As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdCreateCall As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdNewCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents DSCustomers1 As LorriLix.DSCustomers
    Friend WithEvents cboCustGroup As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CustGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustGroupsTableAdapter As LorriLix.DSCustomersTableAdapters.CustGroupsTableAdapter
    Friend WithEvents DSCustomer As LorriLix.DSCustomer
    Friend WithEvents GetCustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetCustomerTableAdapter1 As LorriLix.DSCustomerTableAdapters.GetCustomerTableAdapter
    Friend WithEvents CustomersDataGrid As LorriLix.MegaDataGridView
    Friend WithEvents Selected_results As System.Windows.Forms.ToolStrip
    Friend WithEvents All_cmd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Filter_txt As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Count_lbl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CustomersBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As LorriLix.DSCustomersTableAdapters.CustomersTableAdapter
    Friend WithEvents GetContactsbyCustomerIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Get_Contacts_by_CustomerIDTableAdapter As LorriLix.DSCustomersTableAdapters.Get_Contacts_by_CustomerIDTableAdapter
    Friend WithEvents cmdImportCustomers As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRunFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DSSLAConfig As LorriLix.DSSLAConfig
    Friend WithEvents GetSLAsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetSLAsTableAdapter As LorriLix.DSSLAConfigTableAdapters.GetSLAsTableAdapter
    Friend WithEvents PaddedCustID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Phone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLA_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripDeleteCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelImport As System.Windows.Forms.Panel
    Friend WithEvents MegaDataGridView1 As LorriLix.MegaDataGridView
    Friend WithEvents CustomerName1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Manger1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Phone1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mobile1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fax1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WEb1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupID1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLAID1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Add1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Add2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Add3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Add4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Add5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Custom120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactPhone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactMobile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripAccept As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripAbandon As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region
End Class
