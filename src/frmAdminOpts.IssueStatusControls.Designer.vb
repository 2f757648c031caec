Partial Class frmAdminOpts
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents cmdAddIssueGroup As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdEditIssueGroup As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdDeleteIssueGroup As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip5 As System.Windows.Forms.ToolStrip
    Friend WithEvents cmdAddIssue As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdEditIssue As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdDeleteIssue As System.Windows.Forms.ToolStripButton
    Friend WithEvents MegaDataGridView3 As LorriLix.MegaDataGridView
    Friend WithEvents cmbIssueGroups As System.Windows.Forms.ComboBox
    Friend WithEvents IssueGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsIssues As LorriLix.DSIssues
    Friend WithEvents Get_IssueGroupsTableAdapter As LorriLix.DSIssuesTableAdapters.Get_IssueGroupsTableAdapter
    Friend WithEvents IssuesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Get_IssuesTableAdapter As LorriLix.DSIssuesTableAdapters.Get_IssuesTableAdapter
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents ToolStrip6 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnNewUserGroup As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEditUserGroup As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteUserGroup As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GetSeveritesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSSeverity As LorriLix.DSSeverity
    Friend WithEvents Get_SeveritesTableAdapter As LorriLix.DSSeverityTableAdapters.Get_SeveritesTableAdapter
    Friend WithEvents SeverityIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Severity_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HoursDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLAIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLANameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatusTableAdapter As LorriLix.DSCustomersTableAdapters.StatusTableAdapter
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LstStatus As System.Windows.Forms.ListBox
    Friend WithEvents ProdDetailNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NotesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssueNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmbCustomFieldFormChooser As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SLAIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SLANameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HoursDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStrip8 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnAddStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEditStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteStatus As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip7 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnAddGroup As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEditGroup As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteGroup As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents EmailTab As TD.SandDock.TabbedDocument
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtReplyToAddress As System.Windows.Forms.TextBox

#End Region


End Class
