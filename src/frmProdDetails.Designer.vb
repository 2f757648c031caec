<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProdDetails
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProdDetails))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtProdDetailName = New System.Windows.Forms.TextBox
        Me.GetProdDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSProducts = New LorriLix.DSProducts
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbProdGroup = New System.Windows.Forms.ComboBox
        Me.Get_ProdDetailsTableAdapter = New LorriLix.DSProductsTableAdapters.Get_ProdDetailsTableAdapter
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.GetProdDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Product Detail Name:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtProdDetailName
        '
        Me.txtProdDetailName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetProdDetailsBindingSource, "ProdDetailName", True))
        Me.txtProdDetailName.Location = New System.Drawing.Point(137, 58)
        Me.txtProdDetailName.MaxLength = 50
        Me.txtProdDetailName.Name = "txtProdDetailName"
        Me.txtProdDetailName.Size = New System.Drawing.Size(176, 20)
        Me.txtProdDetailName.TabIndex = 0
        '
        'GetProdDetailsBindingSource
        '
        Me.GetProdDetailsBindingSource.DataMember = "Get_ProdDetails"
        Me.GetProdDetailsBindingSource.DataSource = Me.DSProducts
        '
        'DSProducts
        '
        Me.DSProducts.DataSetName = "DSProducts"
        Me.DSProducts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(238, 246)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Location = New System.Drawing.Point(157, 246)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetProdDetailsBindingSource, "Notes", True))
        Me.txtNotes.Location = New System.Drawing.Point(137, 84)
        Me.txtNotes.MaxLength = 500
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(176, 104)
        Me.txtNotes.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Notes:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Product Group:"
        '
        'cmbProdGroup
        '
        Me.cmbProdGroup.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.GetProdDetailsBindingSource, "ProdGroupID", True))
        Me.cmbProdGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProdGroup.FormattingEnabled = True
        Me.cmbProdGroup.ItemHeight = 13
        Me.cmbProdGroup.Location = New System.Drawing.Point(137, 208)
        Me.cmbProdGroup.Name = "cmbProdGroup"
        Me.cmbProdGroup.Size = New System.Drawing.Size(176, 21)
        Me.cmbProdGroup.TabIndex = 2
        '
        'Get_ProdDetailsTableAdapter
        '
        Me.Get_ProdDetailsTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(10, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 51)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'frmProdDetails
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(327, 281)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmbProdGroup)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtProdDetailName)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmProdDetails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Product Details"
        CType(Me.GetProdDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSProducts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtProdDetailName As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents GetProdDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSProducts As LorriLix.DSProducts
    Friend WithEvents Get_ProdDetailsTableAdapter As LorriLix.DSProductsTableAdapters.Get_ProdDetailsTableAdapter
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbProdGroup As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
