' Designer-generated half of a tabbed document control for one customer, declaring its email tab,
' panel, toolbar buttons, grid columns, binding sources, typed email dataset and two table
' adapters. Its Dispose override releases the designer's component container before disposing the
' base document. The customer ID field is the only state not created by the designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ContCustomer
    Inherits TD.SandDock.UserTabbedDocument

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only a call from Dispose() passes disposing as True, so the container is skipped during
        ' finalization, and it stays Nothing when the designer registered no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the tabbed document frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents ProdDetailName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailTab As TD.SandDock.TabbedDocument
    Friend WithEvents pnlEmails As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip7 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripOpenEmail As System.Windows.Forms.ToolStripButton
    Friend WithEvents MegaDataGridView6 As LorriLix.MegaDataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailTo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailFrom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateSent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GetEmailByCustIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSEmails As LorriLix.DSEmails
    Friend WithEvents Get_Email_By_CustIDTableAdapter As LorriLix.DSEmailsTableAdapters.Get_Email_By_CustIDTableAdapter
    Friend WithEvents ToolStripNewEmail As System.Windows.Forms.ToolStripButton
    Friend WithEvents EmailHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmailHistoryTableAdapter As LorriLix.DSEmailsTableAdapters.EmailHistoryTableAdapter
    Friend WithEvents ToolStripDeleteEmail As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripDeleteCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripUnDeleteCustomer As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblCustomerDeleted As System.Windows.Forms.Label

    ''' <summary>
    ''' Dim at class level makes this a private field, and it holds 0 until code assigns it.
    ''' </summary>
    Dim CustomerID As Integer
End Class
