' Holds the designer-declared controls and data components of a Windows options form: text boxes
' for SMTP server, port, user name and password, check boxes to turn email and credentials on, OK
' and Exit buttons, grid column definitions, and an email-settings binding source backed by a
' typed dataset and its table adapter. Because the class is Partial, each WithEvents field here
' can be wired to handlers through Handles clauses in any other part of the same class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAdminOpts
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtpassword As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtusername As System.Windows.Forms.TextBox
    Friend WithEvents chkUseCredentials As System.Windows.Forms.CheckBox
    Friend WithEvents txtSMTPServer As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents chkUseEmail As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents First_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Last_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Connected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents EmailSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSEmailSettings As LorriLix.DSEmailSettings
    Friend WithEvents EmailSettingsTableAdapter As LorriLix.DSEmailSettingsTableAdapters.EmailSettingsTableAdapter
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label

#Region "declarations"
    Private CorrectColor As Drawing.Color

    ''' <summary>
    ''' Dim at class level declares Private fields, so these two flags and the control references
    ''' below are visible only inside this form and start as False or Nothing.
    ''' </summary>
    Dim MoveAllowed As Boolean
    Dim MoverPressed As Boolean

    Dim Currentcontrol As Control
    Dim b As Button
    Dim lb As ListBox
    Dim l As Label
    Dim cb As ComboBox
    Dim t As TextBox

    Private mvarLicence As clsLicenceKey

    ''' <summary>
    ''' Both tables are Nothing until assigned, so any code reading them must first create or load
    ''' them.
    ''' </summary>
    Private comboValues As Data.DataTable
    Private comboCustomFieldChooserValues As Data.DataTable

#End Region

End Class
