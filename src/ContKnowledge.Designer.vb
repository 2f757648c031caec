<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContKnowledge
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContKnowledge))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.MegaDataGridView1 = New LorriLix.MegaDataGridView
        Me.KB_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreatedOn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreatedBy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmendedOn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AmendedBy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Heading = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KbaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KBase = New LorriLix.KBase
        Me.Selected_results = New System.Windows.Forms.ToolStrip
        Me.All_cmd = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.cmdOpenKbase = New System.Windows.Forms.ToolStripButton
        Me.cmdNewKbase = New System.Windows.Forms.ToolStripButton
        Me.cmdDeleteKbase = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.Filter_txt = New System.Windows.Forms.ToolStripTextBox
        Me.Count_lbl = New System.Windows.Forms.ToolStripLabel
        Me.KbaseTableAdapter = New LorriLix.KBaseTableAdapters.KbaseTableAdapter
        Me.Panel1.SuspendLayout()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KbaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Selected_results.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Panel1.Controls.Add(Me.MegaDataGridView1)
        Me.Panel1.Controls.Add(Me.Selected_results)
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(739, 576)
        Me.Panel1.TabIndex = 0
        '
        'MegaDataGridView1
        '
        Me.MegaDataGridView1.AllowUserToAddRows = False
        Me.MegaDataGridView1.AllowUserToDeleteRows = False
        Me.MegaDataGridView1.AllowUserToOrderColumns = True
        Me.MegaDataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.MegaDataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.MegaDataGridView1.AutoGenerateColumns = False
        Me.MegaDataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.MegaDataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.MegaDataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MegaDataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MegaDataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.MegaDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MegaDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KB_ID, Me.CreatedOn, Me.CreatedBy, Me.AmendedOn, Me.AmendedBy, Me.Heading, Me.Description})
        Me.MegaDataGridView1.DataSource = Me.KbaseBindingSource
        Me.MegaDataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MegaDataGridView1.Location = New System.Drawing.Point(0, 50)
        Me.MegaDataGridView1.MultiSelect = False
        Me.MegaDataGridView1.Name = "MegaDataGridView1"
        Me.MegaDataGridView1.ReadOnly = True
        Me.MegaDataGridView1.RowHeadersVisible = False
        Me.MegaDataGridView1.RowTemplate.Height = 18
        Me.MegaDataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MegaDataGridView1.Size = New System.Drawing.Size(739, 526)
        Me.MegaDataGridView1.TabIndex = 42
        '
        'KB_ID
        '
        Me.KB_ID.DataPropertyName = "KB_ID"
        DataGridViewCellStyle3.Format = "000000"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.KB_ID.DefaultCellStyle = DataGridViewCellStyle3
        Me.KB_ID.FillWeight = 40.0!
        Me.KB_ID.HeaderText = "KB_ID"
        Me.KB_ID.Name = "KB_ID"
        Me.KB_ID.ReadOnly = True
        '
        'CreatedOn
        '
        Me.CreatedOn.DataPropertyName = "CreatedOn"
        Me.CreatedOn.FillWeight = 60.0!
        Me.CreatedOn.HeaderText = "Date Created"
        Me.CreatedOn.Name = "CreatedOn"
        Me.CreatedOn.ReadOnly = True
        '
        'CreatedBy
        '
        Me.CreatedBy.DataPropertyName = "CreatedBy"
        Me.CreatedBy.FillWeight = 60.0!
        Me.CreatedBy.HeaderText = "Created By"
        Me.CreatedBy.Name = "CreatedBy"
        Me.CreatedBy.ReadOnly = True
        '
        'AmendedOn
        '
        Me.AmendedOn.DataPropertyName = "AmendedOn"
        Me.AmendedOn.FillWeight = 60.0!
        Me.AmendedOn.HeaderText = "Amended On"
        Me.AmendedOn.Name = "AmendedOn"
        Me.AmendedOn.ReadOnly = True
        '
        'AmendedBy
        '
        Me.AmendedBy.DataPropertyName = "AmendedBy"
        Me.AmendedBy.FillWeight = 60.0!
        Me.AmendedBy.HeaderText = "Amended By"
        Me.AmendedBy.Name = "AmendedBy"
        Me.AmendedBy.ReadOnly = True
        '
        'Heading
        '
        Me.Heading.DataPropertyName = "Heading"
        Me.Heading.HeaderText = "Heading"
        Me.Heading.Name = "Heading"
        Me.Heading.ReadOnly = True
        '
        'Description
        '
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.ReadOnly = True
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
        'Selected_results
        '
        Me.Selected_results.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.All_cmd})
        Me.Selected_results.Location = New System.Drawing.Point(0, 25)
        Me.Selected_results.Name = "Selected_results"
        Me.Selected_results.Size = New System.Drawing.Size(739, 25)
        Me.Selected_results.TabIndex = 41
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmdOpenKbase, Me.cmdNewKbase, Me.cmdDeleteKbase, Me.ToolStripLabel2, Me.Filter_txt, Me.Count_lbl})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(739, 25)
        Me.ToolStrip1.TabIndex = 40
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'cmdOpenKbase
        '
        Me.cmdOpenKbase.Image = CType(resources.GetObject("cmdOpenKbase.Image"), System.Drawing.Image)
        Me.cmdOpenKbase.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdOpenKbase.Name = "cmdOpenKbase"
        Me.cmdOpenKbase.Size = New System.Drawing.Size(53, 22)
        Me.cmdOpenKbase.Text = "Open"
        '
        'cmdNewKbase
        '
        Me.cmdNewKbase.Image = CType(resources.GetObject("cmdNewKbase.Image"), System.Drawing.Image)
        Me.cmdNewKbase.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdNewKbase.Name = "cmdNewKbase"
        Me.cmdNewKbase.Size = New System.Drawing.Size(48, 22)
        Me.cmdNewKbase.Text = "New"
        '
        'cmdDeleteKbase
        '
        Me.cmdDeleteKbase.Image = CType(resources.GetObject("cmdDeleteKbase.Image"), System.Drawing.Image)
        Me.cmdDeleteKbase.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdDeleteKbase.Name = "cmdDeleteKbase"
        Me.cmdDeleteKbase.Size = New System.Drawing.Size(58, 22)
        Me.cmdDeleteKbase.Text = "Delete"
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
        'Count_lbl
        '
        Me.Count_lbl.Name = "Count_lbl"
        Me.Count_lbl.Size = New System.Drawing.Size(0, 22)
        '
        'KbaseTableAdapter
        '
        Me.KbaseTableAdapter.ClearBeforeFill = True
        '
        'ContKnowledge
        '
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ContKnowledge"
        Me.Size = New System.Drawing.Size(739, 576)
        Me.TabImage = CType(resources.GetObject("$this.TabImage"), System.Drawing.Image)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.MegaDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KbaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Selected_results.ResumeLayout(False)
        Me.Selected_results.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MegaDataGridView1 As LorriLix.MegaDataGridView
    Friend WithEvents KbaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KBase As LorriLix.KBase
    Friend WithEvents Selected_results As System.Windows.Forms.ToolStrip
    Friend WithEvents All_cmd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents cmdOpenKbase As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdNewKbase As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Filter_txt As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents KbaseTableAdapter As LorriLix.KBaseTableAdapters.KbaseTableAdapter
    Friend WithEvents Count_lbl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmdDeleteKbase As System.Windows.Forms.ToolStripButton
    Friend WithEvents KB_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreatedOn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreatedBy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmendedOn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmendedBy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Heading As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
