<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddLink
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Filter_txt = New System.Windows.Forms.ToolStripTextBox()
        Me.count_lbl = New System.Windows.Forms.ToolStripLabel()
        Me.GetcallsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCalls = New LorriLix.DSCalls()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.GetcallsTableAdapter = New LorriLix.DSCallsTableAdapters.getcallsTableAdapter()
        Me.KbaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KBase = New LorriLix.KBase()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCustomers = New LorriLix.DSCustomers()
        Me.CustomersTableAdapter = New LorriLix.DSCustomersTableAdapters.CustomersTableAdapter()
        Me.KbaseTableAdapter = New LorriLix.KBaseTableAdapters.KbaseTableAdapter()
        Me.DSCall = New LorriLix.DSCall()
        Me.LinksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinksTableAdapter = New LorriLix.DSCallTableAdapters.LinksTableAdapter()
        Me.CustomerGrid = New LorriLix.MegaDataGridView()
        Me.PaddedCustIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerNameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Address5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KBGrid = New LorriLix.MegaDataGridView()
        Me.KBIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeadingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallsGrid = New LorriLix.MegaDataGridView()
        Me.CallLoggedDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PaddedCallIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CallHeadingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.GetcallsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCalls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KbaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KBGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CallsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Filter_txt, Me.count_lbl})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(723, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(35, 22)
        Me.ToolStripLabel1.Text = "Filter:"
        '
        'Filter_txt
        '
        Me.Filter_txt.Name = "Filter_txt"
        Me.Filter_txt.TextBox.MinimumSize = New System.Drawing.Size(250, 0)
        Me.Filter_txt.Size = New System.Drawing.Size(250, 25)
        ' Mono lays a tool strip's text box out at its preferred width, which is 0 while it is empty.
        '
        'count_lbl
        '
        Me.count_lbl.Name = "count_lbl"
        Me.count_lbl.Size = New System.Drawing.Size(0, 22)
        '
        'GetcallsBindingSource
        '
        Me.GetcallsBindingSource.DataMember = "getcalls"
        Me.GetcallsBindingSource.DataSource = Me.DSCalls
        '
        'DSCalls
        '
        Me.DSCalls.DataSetName = "DSCalls"
        Me.DSCalls.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(636, 464)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Location = New System.Drawing.Point(555, 464)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'GetcallsTableAdapter
        '
        Me.GetcallsTableAdapter.ClearBeforeFill = True
        '
        'KbaseBindingSource
        '
        Me.KbaseBindingSource.DataMember = "Kbase"
        Me.KbaseBindingSource.DataSource = Me.KBase
        '
        'KBase
        '
        Me.KBase.DataSetName = "KBase"
        Me.KBase.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.DSCustomers
        '
        'DSCustomers
        '
        Me.DSCustomers.DataSetName = "DSCustomers"
        Me.DSCustomers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'KbaseTableAdapter
        '
        Me.KbaseTableAdapter.ClearBeforeFill = True
        '
        'DSCall
        '
        Me.DSCall.DataSetName = "DSCall"
        Me.DSCall.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LinksBindingSource
        '
        Me.LinksBindingSource.DataMember = "Links"
        Me.LinksBindingSource.DataSource = Me.DSCall
        '
        'LinksTableAdapter
        '
        Me.LinksTableAdapter.ClearBeforeFill = True
        '
        'CustomerGrid
        '
        Me.CustomerGrid.AllowUserToAddRows = False
        Me.CustomerGrid.AllowUserToDeleteRows = False
        Me.CustomerGrid.AllowUserToOrderColumns = True
        Me.CustomerGrid.AllowUserToResizeRows = False
        Me.CustomerGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustomerGrid.AutoGenerateColumns = False
        Me.CustomerGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CustomerGrid.BackgroundColor = System.Drawing.Color.White
        Me.CustomerGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CustomerGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomerGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.CustomerGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomerGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaddedCustIDDataGridViewTextBoxColumn, Me.CustomerNameDataGridViewTextBoxColumn1, Me.Address1DataGridViewTextBoxColumn, Me.Address2DataGridViewTextBoxColumn, Me.Address3DataGridViewTextBoxColumn, Me.Address4DataGridViewTextBoxColumn, Me.Address5DataGridViewTextBoxColumn})
        Me.CustomerGrid.DataSource = Me.CustomersBindingSource
        Me.CustomerGrid.Location = New System.Drawing.Point(0, 28)
        Me.CustomerGrid.MultiSelect = False
        Me.CustomerGrid.Name = "CustomerGrid"
        Me.CustomerGrid.ReadOnly = True
        Me.CustomerGrid.RowHeadersVisible = False
        Me.CustomerGrid.RowTemplate.Height = 18
        Me.CustomerGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomerGrid.Size = New System.Drawing.Size(723, 418)
        Me.CustomerGrid.TabIndex = 15
        Me.CustomerGrid.Visible = False
        '
        'PaddedCustIDDataGridViewTextBoxColumn
        '
        Me.PaddedCustIDDataGridViewTextBoxColumn.DataPropertyName = "PaddedCustID"
        Me.PaddedCustIDDataGridViewTextBoxColumn.HeaderText = "Cust ID"
        Me.PaddedCustIDDataGridViewTextBoxColumn.Name = "PaddedCustIDDataGridViewTextBoxColumn"
        Me.PaddedCustIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerNameDataGridViewTextBoxColumn1
        '
        Me.CustomerNameDataGridViewTextBoxColumn1.DataPropertyName = "CustomerName"
        Me.CustomerNameDataGridViewTextBoxColumn1.FillWeight = 150.0!
        Me.CustomerNameDataGridViewTextBoxColumn1.HeaderText = "Customer Name"
        Me.CustomerNameDataGridViewTextBoxColumn1.Name = "CustomerNameDataGridViewTextBoxColumn1"
        Me.CustomerNameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'Address1DataGridViewTextBoxColumn
        '
        Me.Address1DataGridViewTextBoxColumn.DataPropertyName = "Address1"
        Me.Address1DataGridViewTextBoxColumn.HeaderText = "Address1"
        Me.Address1DataGridViewTextBoxColumn.Name = "Address1DataGridViewTextBoxColumn"
        Me.Address1DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address2DataGridViewTextBoxColumn
        '
        Me.Address2DataGridViewTextBoxColumn.DataPropertyName = "Address2"
        Me.Address2DataGridViewTextBoxColumn.HeaderText = "Address2"
        Me.Address2DataGridViewTextBoxColumn.Name = "Address2DataGridViewTextBoxColumn"
        Me.Address2DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address3DataGridViewTextBoxColumn
        '
        Me.Address3DataGridViewTextBoxColumn.DataPropertyName = "Address3"
        Me.Address3DataGridViewTextBoxColumn.HeaderText = "Address3"
        Me.Address3DataGridViewTextBoxColumn.Name = "Address3DataGridViewTextBoxColumn"
        Me.Address3DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address4DataGridViewTextBoxColumn
        '
        Me.Address4DataGridViewTextBoxColumn.DataPropertyName = "Address4"
        Me.Address4DataGridViewTextBoxColumn.HeaderText = "Address4"
        Me.Address4DataGridViewTextBoxColumn.Name = "Address4DataGridViewTextBoxColumn"
        Me.Address4DataGridViewTextBoxColumn.ReadOnly = True
        '
        'Address5DataGridViewTextBoxColumn
        '
        Me.Address5DataGridViewTextBoxColumn.DataPropertyName = "Address5"
        Me.Address5DataGridViewTextBoxColumn.HeaderText = "Address5"
        Me.Address5DataGridViewTextBoxColumn.Name = "Address5DataGridViewTextBoxColumn"
        Me.Address5DataGridViewTextBoxColumn.ReadOnly = True
        '
        'KBGrid
        '
        Me.KBGrid.AllowUserToAddRows = False
        Me.KBGrid.AllowUserToDeleteRows = False
        Me.KBGrid.AllowUserToOrderColumns = True
        Me.KBGrid.AllowUserToResizeRows = False
        Me.KBGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KBGrid.AutoGenerateColumns = False
        Me.KBGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.KBGrid.BackgroundColor = System.Drawing.Color.White
        Me.KBGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KBGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KBGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.KBGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KBGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KBIDDataGridViewTextBoxColumn, Me.HeadingDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn})
        Me.KBGrid.DataSource = Me.KbaseBindingSource
        Me.KBGrid.Location = New System.Drawing.Point(5, 29)
        Me.KBGrid.MultiSelect = False
        Me.KBGrid.Name = "KBGrid"
        Me.KBGrid.ReadOnly = True
        Me.KBGrid.RowHeadersVisible = False
        Me.KBGrid.RowTemplate.Height = 18
        Me.KBGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KBGrid.Size = New System.Drawing.Size(707, 418)
        Me.KBGrid.TabIndex = 14
        Me.KBGrid.Visible = False
        '
        'KBIDDataGridViewTextBoxColumn
        '
        Me.KBIDDataGridViewTextBoxColumn.DataPropertyName = "KB_ID"
        Me.KBIDDataGridViewTextBoxColumn.FillWeight = 20.0!
        Me.KBIDDataGridViewTextBoxColumn.HeaderText = "KB_ID"
        Me.KBIDDataGridViewTextBoxColumn.Name = "KBIDDataGridViewTextBoxColumn"
        Me.KBIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'HeadingDataGridViewTextBoxColumn
        '
        Me.HeadingDataGridViewTextBoxColumn.DataPropertyName = "Heading"
        Me.HeadingDataGridViewTextBoxColumn.HeaderText = "Heading"
        Me.HeadingDataGridViewTextBoxColumn.Name = "HeadingDataGridViewTextBoxColumn"
        Me.HeadingDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallsGrid
        '
        Me.CallsGrid.AllowUserToAddRows = False
        Me.CallsGrid.AllowUserToDeleteRows = False
        Me.CallsGrid.AllowUserToOrderColumns = True
        Me.CallsGrid.AllowUserToResizeRows = False
        Me.CallsGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CallsGrid.AutoGenerateColumns = False
        Me.CallsGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.CallsGrid.BackgroundColor = System.Drawing.Color.White
        Me.CallsGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CallsGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CallsGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.CallsGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CallsGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CallLoggedDateDataGridViewTextBoxColumn, Me.PaddedCallIDDataGridViewTextBoxColumn, Me.CustomerIDDataGridViewTextBoxColumn, Me.CustomerNameDataGridViewTextBoxColumn, Me.StatusNameDataGridViewTextBoxColumn, Me.CallHeadingDataGridViewTextBoxColumn})
        Me.CallsGrid.DataSource = Me.GetcallsBindingSource
        Me.CallsGrid.Location = New System.Drawing.Point(5, 29)
        Me.CallsGrid.MultiSelect = False
        Me.CallsGrid.Name = "CallsGrid"
        Me.CallsGrid.ReadOnly = True
        Me.CallsGrid.RowHeadersVisible = False
        Me.CallsGrid.RowTemplate.Height = 18
        Me.CallsGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CallsGrid.Size = New System.Drawing.Size(707, 418)
        Me.CallsGrid.TabIndex = 1
        Me.CallsGrid.Visible = False
        '
        'CallLoggedDateDataGridViewTextBoxColumn
        '
        Me.CallLoggedDateDataGridViewTextBoxColumn.DataPropertyName = "CallLoggedDate"
        Me.CallLoggedDateDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.CallLoggedDateDataGridViewTextBoxColumn.HeaderText = "Date Logged"
        Me.CallLoggedDateDataGridViewTextBoxColumn.Name = "CallLoggedDateDataGridViewTextBoxColumn"
        Me.CallLoggedDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PaddedCallIDDataGridViewTextBoxColumn
        '
        Me.PaddedCallIDDataGridViewTextBoxColumn.DataPropertyName = "PaddedCallID"
        Me.PaddedCallIDDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.PaddedCallIDDataGridViewTextBoxColumn.HeaderText = "Call ID"
        Me.PaddedCallIDDataGridViewTextBoxColumn.Name = "PaddedCallIDDataGridViewTextBoxColumn"
        Me.PaddedCallIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CustomerIDDataGridViewTextBoxColumn
        '
        Me.CustomerIDDataGridViewTextBoxColumn.DataPropertyName = "CustomerID"
        DataGridViewCellStyle8.Format = "000000"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.CustomerIDDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.CustomerIDDataGridViewTextBoxColumn.FillWeight = 50.0!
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
        'StatusNameDataGridViewTextBoxColumn
        '
        Me.StatusNameDataGridViewTextBoxColumn.DataPropertyName = "StatusName"
        Me.StatusNameDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.StatusNameDataGridViewTextBoxColumn.HeaderText = "Status"
        Me.StatusNameDataGridViewTextBoxColumn.Name = "StatusNameDataGridViewTextBoxColumn"
        Me.StatusNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CallHeadingDataGridViewTextBoxColumn
        '
        Me.CallHeadingDataGridViewTextBoxColumn.DataPropertyName = "CallHeading"
        Me.CallHeadingDataGridViewTextBoxColumn.FillWeight = 160.0!
        Me.CallHeadingDataGridViewTextBoxColumn.HeaderText = "Call Heading"
        Me.CallHeadingDataGridViewTextBoxColumn.Name = "CallHeadingDataGridViewTextBoxColumn"
        Me.CallHeadingDataGridViewTextBoxColumn.ReadOnly = True
        '
        'frmAddLink
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(723, 499)
        Me.Controls.Add(Me.CustomerGrid)
        Me.Controls.Add(Me.KBGrid)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.CallsGrid)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmAddLink"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Link"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.GetcallsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCalls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KbaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KBGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CallsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents CallsGrid As LorriLix.MegaDataGridView
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Filter_txt As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents DSCalls As LorriLix.DSCalls
    Friend WithEvents GetcallsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetcallsTableAdapter As LorriLix.DSCallsTableAdapters.getcallsTableAdapter
    Friend WithEvents KBGrid As LorriLix.MegaDataGridView
    Friend WithEvents CustomerGrid As LorriLix.MegaDataGridView
    Friend WithEvents DSCustomers As LorriLix.DSCustomers
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomersTableAdapter As LorriLix.DSCustomersTableAdapters.CustomersTableAdapter
    Friend WithEvents PaddedCustIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KBase As LorriLix.KBase
    Friend WithEvents KbaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KbaseTableAdapter As LorriLix.KBaseTableAdapters.KbaseTableAdapter
    Friend WithEvents KBIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeadingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSCall As LorriLix.DSCall
    Friend WithEvents LinksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinksTableAdapter As LorriLix.DSCallTableAdapters.LinksTableAdapter
    Friend WithEvents CallLoggedDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PaddedCallIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallHeadingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents count_lbl As System.Windows.Forms.ToolStripLabel
End Class
