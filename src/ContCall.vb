' Declares the designer-managed half of a SandDock tabbed document class: the toolbar buttons, tab
' panels, text boxes, combo boxes and grid columns, plus the typed data sets, binding sources and
' table adapters that feed them. The controls, grid columns, binding sources and table adapters
' are held in WithEvents fields, so event handlers declared with Handles clauses anywhere in the
' partial class attach to whatever instance each field currently holds. Disposal runs in a fixed
' order: the designer component container is released first, then the base document. The private
' fields at the end hold the class's own state, separate from the generated controls.
Imports System
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports System.drawing.Bitmap
Imports LorriLixTools.LorriLixTools
Imports CrystalDecisions.Web
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ContCall
    Inherits TD.SandDock.UserTabbedDocument

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only when disposing is True, which is the explicit Dispose
        ' path rather than finalization, and only if the container was ever created, so the
        ' Nothing check keeps a form without container-owned components from failing here.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, whether or not the container existed, so the base SandDock document
        ' always gets to release its own resources, and it runs last so the components are gone
        ' before the base tears down.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because this is a WithEvents field, assigning a new ToolStrip to it detaches Handles-bound
    ''' handlers from the old instance and attaches them to the new one, and the same holds for
    ''' every WithEvents field below.
    ''' </summary>
    Friend WithEvents CallToolstrip As System.Windows.Forms.ToolStrip
    Friend WithEvents Savecmd As System.Windows.Forms.ToolStripButton
    Friend WithEvents SandDockManager1 As TD.SandDock.SandDockManager
    ''' <summary>
    ''' The field name differs from its type name DSCall only in letter case, and Visual Basic
    ''' ignores case, so inside this class the bare name refers to this data set field.
    ''' </summary>
    Friend WithEvents DsCall As DSCall
    Friend WithEvents CallBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CallNotesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IssueGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IssuesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    ''' <summary>
    ''' As with DsCall, the field name matches its type name DSCustom, so unqualified uses inside
    ''' the class refer to the field instance.
    ''' </summary>
    Friend WithEvents DSCustom As DSCustom
    Friend WithEvents CustomMainBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Each table adapter declared here sits alongside a binding source of the same table name, so
    ''' the adapter and the binding source are meant to work as a pair over that table.
    ''' </summary>
    Friend WithEvents CustomMainTableAdapter As DSCustomTableAdapters.CustomMainTableAdapter
    Friend WithEvents CustomDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomDetailTableAdapter As DSCustomTableAdapters.CustomDetailTableAdapter
    Friend WithEvents mnuReassign2 As System.Windows.Forms.ToolStripDropDownButton

    Friend WithEvents cmdCloseCall1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlTabs As System.Windows.Forms.Panel
    Friend WithEvents CallNotesTab As TD.SandDock.TabbedDocument
    Friend WithEvents CallDets_Pnl As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtNoteDescription As System.Windows.Forms.TextBox
    Friend WithEvents DataGrid_calls As System.Windows.Forms.DataGridView
    Friend WithEvents HistoryTab As TD.SandDock.TabbedDocument
    Friend WithEvents CallHistoryPnl As System.Windows.Forms.Panel
    Friend WithEvents AttachTab As TD.SandDock.TabbedDocument
    Friend WithEvents InfoPnl As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlMainDetails As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtContactEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtContactMobile As System.Windows.Forms.TextBox
    Friend WithEvents cboContacts As System.Windows.Forms.ComboBox
    Friend WithEvents txtContactPhone As System.Windows.Forms.TextBox
    Friend WithEvents grpCallMain As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboIssue As System.Windows.Forms.ComboBox
    Friend WithEvents cboIssueGroup As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCallDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtCallHeading As System.Windows.Forms.TextBox
    Friend WithEvents lblCallHeading As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboPriority As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtHours As System.Windows.Forms.TextBox
    Friend WithEvents txtAnalystName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtGroupName As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LoggingAnalystID_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LogDate_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents btnEditnote As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnUpdateNote As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnCancelNote As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' These grid columns, through CallGroupName, are held as separate fields so code can reach
    ''' each one by name and does not have to index the column collection by position.
    ''' </summary>
    Friend WithEvents PaddedCallID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeverityName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallHeading As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallLoggedDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallAnalystName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallGroupName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtSLABreached As System.Windows.Forms.TextBox
    Friend WithEvents Linktab As TD.SandDock.TabbedDocument
    Friend WithEvents pnlLink As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip4 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnOpenLink As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteLink As System.Windows.Forms.ToolStripButton
    Friend WithEvents MegaDataGridView2 As MegaDataGridView
    Friend WithEvents LinksBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The links and attachments adapters belong to the DSCallTableAdapters namespace, while the
    ''' custom-field adapters above come from DSCustomTableAdapters, so each group matches its own
    ''' typed data set.
    ''' </summary>
    Friend WithEvents LinksTableAdapter As DSCallTableAdapters.LinksTableAdapter
    Friend WithEvents btnAddLink As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents mnuLinkCall As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLinkCustomer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLinkKB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttachmentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AttachmentsTableAdapter As DSCallTableAdapters.AttachmentsTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomFieldPanel1 As LorriLix.CustomFieldPanel
    Friend WithEvents GetIssueGroupsGetIssuesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents GetIssueGroupsGetIssuesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnEditCall As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A field named Type sits beside the framework's Type keyword and class; where the keyword is
    ''' meant, it may need qualifying as System.Type inside this class.
    ''' </summary>
    Friend WithEvents Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CallUsersBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Unlike the designer fields above, these are plain Private fields with no WithEvents, so
    ''' nothing in the designer assigns them, and each keeps its language default until class code
    ''' sets it.
    ''' </summary>
    Private mvarSaveRequired As Boolean
    ''' <summary>
    ''' Starts as Nothing, so any code that filters or reads through this view must make sure it has
    ''' been created first.
    ''' </summary>
    Private ContactView As DataView

    ''' <summary>
    ''' Starts at zero until assigned, so zero is the value seen by any read that happens before an
    ''' identifier has been set.
    ''' </summary>
    Private mvarCallID As Integer
    Private da As SqlClient.SqlDataAdapter
    Private dv As DataView
    ''' <summary>
    ''' Both flags start False, so a freshly constructed instance counts as neither new nor disabled
    ''' until code sets them.
    ''' </summary>
    Private bNewCall As Boolean
    Private bDisableCall As Boolean

    ''' <summary>
    ''' Starts False on each new instance, so any first-time behaviour keyed to it depends on code
    ''' setting it at the right point.
    ''' </summary>
    Private FirstOpened As Boolean
    Private NewNote As Boolean

    ''' <summary>
    ''' Both image fields start as Nothing, so code that draws or assigns them must handle the case
    ''' where they were never loaded.
    ''' </summary>
    Private imgLoggedOn As Image
    Private imgNotLoggedOn As Image

End Class
