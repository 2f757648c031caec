<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProducts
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProducts))
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbProductGroup = New System.Windows.Forms.ComboBox
        Me.GetProdGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSProducts = New DSProducts
        Me.ProdDetailGrid = New MegaDataGridView
        Me.ProdDetailNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NotesDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GetProdDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Get_ProdDetailsTableAdapter = New LorriLix.DSProductsTableAdapters.Get_ProdDetailsTableAdapter
        Me.Get_ProdGroupsTableAdapter = New LorriLix.DSProductsTableAdapters.Get_ProdGroupsTableAdapter
        Me.DSCustomer = New DSCustomer
        Me.GetCustProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Get_CustProductsTableAdapter = New LorriLix.DSCustomerTableAdapters.Get_CustProductsTableAdapter
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.GetProdGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdDetailGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetProdDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GetCustProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(13, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(79, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Product Group:"
        '
        'cmbProductGroup
        '
        Me.cmbProductGroup.DataSource = Me.GetProdGroupsBindingSource
        Me.cmbProductGroup.DisplayMember = "ProdGroupName"
        Me.cmbProductGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProductGroup.FormattingEnabled = True
        Me.cmbProductGroup.Location = New System.Drawing.Point(104, 60)
        Me.cmbProductGroup.Name = "cmbProductGroup"
        Me.cmbProductGroup.Size = New System.Drawing.Size(161, 21)
        Me.cmbProductGroup.TabIndex = 0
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
        Me.ProdDetailGrid.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProdDetailGrid.AutoGenerateColumns = False
        Me.ProdDetailGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProdDetailGrid.BackgroundColor = System.Drawing.Color.White
        Me.ProdDetailGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProdDetailGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ProdDetailGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.ProdDetailGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProdDetailGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProdDetailNameDataGridViewTextBoxColumn, Me.NotesDataGridViewTextBoxColumn})
        Me.ProdDetailGrid.DataSource = Me.GetProdDetailsBindingSource
        Me.ProdDetailGrid.Location = New System.Drawing.Point(11, 110)
        Me.ProdDetailGrid.MultiSelect = False
        Me.ProdDetailGrid.Name = "ProdDetailGrid"
        Me.ProdDetailGrid.ReadOnly = True
        Me.ProdDetailGrid.RowHeadersVisible = False
        Me.ProdDetailGrid.RowTemplate.Height = 18
        Me.ProdDetailGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ProdDetailGrid.Size = New System.Drawing.Size(702, 335)
        Me.ProdDetailGrid.TabIndex = 1
        '
        'ProdDetailNameDataGridViewTextBoxColumn
        '
        Me.ProdDetailNameDataGridViewTextBoxColumn.DataPropertyName = "ProdDetailName"
        Me.ProdDetailNameDataGridViewTextBoxColumn.FillWeight = 50.0!
        Me.ProdDetailNameDataGridViewTextBoxColumn.HeaderText = "Product Detail"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 94)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Product Details:"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(629, 469)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Location = New System.Drawing.Point(548, 469)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'Get_ProdDetailsTableAdapter
        '
        Me.Get_ProdDetailsTableAdapter.ClearBeforeFill = True
        '
        'Get_ProdGroupsTableAdapter
        '
        Me.Get_ProdGroupsTableAdapter.ClearBeforeFill = True
        '
        'DSCustomer
        '
        Me.DSCustomer.DataSetName = "DSCustomer"
        Me.DSCustomer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GetCustProductsBindingSource
        '
        Me.GetCustProductsBindingSource.DataMember = "Get_CustProducts"
        Me.GetCustProductsBindingSource.DataSource = Me.DSCustomer
        '
        'Get_CustProductsTableAdapter
        '
        Me.Get_CustProductsTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(13, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(62, 51)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'frmProducts
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(725, 504)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.cmbProductGroup)
        Me.Controls.Add(Me.ProdDetailGrid)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmProducts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Products"
        CType(Me.GetProdGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSProducts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdDetailGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetProdDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GetCustProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbProductGroup As System.Windows.Forms.ComboBox
    Friend WithEvents ProdDetailGrid As LorriLix.MegaDataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents DSProducts As LorriLix.DSProducts
    Friend WithEvents GetProdDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Get_ProdDetailsTableAdapter As LorriLix.DSProductsTableAdapters.Get_ProdDetailsTableAdapter
    Friend WithEvents GetProdGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Get_ProdGroupsTableAdapter As LorriLix.DSProductsTableAdapters.Get_ProdGroupsTableAdapter
    Friend WithEvents DSCustomer As LorriLix.DSCustomer
    Friend WithEvents GetCustProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Get_CustProductsTableAdapter As LorriLix.DSCustomerTableAdapters.Get_CustProductsTableAdapter
    Friend WithEvents ProdDetailNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
