<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContComms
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ContComms))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtMessage2 = New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtMessage = New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip
        Me.ToolStripInsertCustomerField = New System.Windows.Forms.ToolStripDropDownButton
        Me.CustomerIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CustomerNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PhoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Address1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Address2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Address3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Address4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Address5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLeftAllign = New System.Windows.Forms.ToolStripButton
        Me.ToolStripRightAllign = New System.Windows.Forms.ToolStripButton
        Me.ToolStripCentreAllign = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripFontSize = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripFont = New System.Windows.Forms.ToolStripComboBox
        Me.lstAttachment = New System.Windows.Forms.ListBox
        Me.txtSubject = New System.Windows.Forms.TextBox
        Me.txtFrom = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripEmail = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSend = New System.Windows.Forms.ToolStripButton
        Me.ToolStripAddAttach = New System.Windows.Forms.ToolStripButton
        Me.ToolStripRemoveAttachment = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLetter = New System.Windows.Forms.ToolStripButton
        Me.btnPageSetup = New System.Windows.Forms.ToolStripButton
        Me.btnPrintPreview = New System.Windows.Forms.ToolStripButton
        Me.btnPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripPreviewEmail = New System.Windows.Forms.ToolStripButton
        Me.ToolStripBack = New System.Windows.Forms.ToolStripButton
        Me.ToolStripCancel = New System.Windows.Forms.ToolStripButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSCustomers = New LorriLix.DSCustomers
        Me.Selected_results = New System.Windows.Forms.ToolStrip
        Me.All_cmd = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip
        Me.cboCustGroup = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.Filter_txt = New System.Windows.Forms.ToolStripTextBox
        Me.btnRunFilter = New System.Windows.Forms.ToolStripButton
        Me.Count_lbl = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripRemove = New System.Windows.Forms.ToolStripButton
        Me.OFD = New System.Windows.Forms.OpenFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.CustomersTableAdapter = New LorriLix.DSCustomersTableAdapters.CustomersTableAdapter
        Me.CustGroupsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustGroupsTableAdapter = New LorriLix.DSCustomersTableAdapters.CustGroupsTableAdapter
        Me.DSEmails = New LorriLix.DSEmails
        Me.EmailHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmailHistoryTableAdapter = New LorriLix.DSEmailsTableAdapters.EmailHistoryTableAdapter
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
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSCustomers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Selected_results.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.CustGroupsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSEmails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(943, 744)
        Me.Panel1.TabIndex = 42
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.txtMessage2)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(937, 485)
        Me.GroupBox3.TabIndex = 51
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        '
        'txtMessage2
        '
        Me.txtMessage2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtMessage2.Location = New System.Drawing.Point(10, 18)
        Me.txtMessage2.Name = "txtMessage2"
        Me.txtMessage2.Size = New System.Drawing.Size(914, 444)
        Me.txtMessage2.TabIndex = 50
        Me.txtMessage2.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtMessage)
        Me.GroupBox1.Controls.Add(Me.ToolStrip3)
        Me.GroupBox1.Controls.Add(Me.lstAttachment)
        Me.GroupBox1.Controls.Add(Me.txtSubject)
        Me.GroupBox1.Controls.Add(Me.txtFrom)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(937, 485)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'txtMessage
        '
        Me.txtMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtMessage.Location = New System.Drawing.Point(93, 171)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(825, 291)
        Me.txtMessage.TabIndex = 48
        Me.txtMessage.Text = ""
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolStrip3.AutoSize = False
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripInsertCustomerField, Me.ToolStripSeparator5, Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripLeftAllign, Me.ToolStripRightAllign, Me.ToolStripCentreAllign, Me.ToolStripSeparator4, Me.ToolStripLabel3, Me.ToolStripFontSize, Me.ToolStripLabel4, Me.ToolStripFont})
        Me.ToolStrip3.Location = New System.Drawing.Point(93, 135)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(825, 22)
        Me.ToolStrip3.TabIndex = 41
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripInsertCustomerField
        '
        Me.ToolStripInsertCustomerField.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomerIDToolStripMenuItem, Me.CustomerNameToolStripMenuItem, Me.PhoneToolStripMenuItem, Me.EmailToolStripMenuItem, Me.Address1ToolStripMenuItem, Me.Address2ToolStripMenuItem, Me.Address3ToolStripMenuItem, Me.Address4ToolStripMenuItem, Me.Address5ToolStripMenuItem})
        Me.ToolStripInsertCustomerField.Image = CType(resources.GetObject("ToolStripInsertCustomerField.Image"), System.Drawing.Image)
        Me.ToolStripInsertCustomerField.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripInsertCustomerField.Name = "ToolStripInsertCustomerField"
        Me.ToolStripInsertCustomerField.Size = New System.Drawing.Size(139, 19)
        Me.ToolStripInsertCustomerField.Text = "Insert Customer Field"
        '
        'CustomerIDToolStripMenuItem
        '
        Me.CustomerIDToolStripMenuItem.Name = "CustomerIDToolStripMenuItem"
        Me.CustomerIDToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CustomerIDToolStripMenuItem.Text = "Customer ID"
        '
        'CustomerNameToolStripMenuItem
        '
        Me.CustomerNameToolStripMenuItem.Name = "CustomerNameToolStripMenuItem"
        Me.CustomerNameToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.CustomerNameToolStripMenuItem.Text = "Customer Name"
        '
        'PhoneToolStripMenuItem
        '
        Me.PhoneToolStripMenuItem.Name = "PhoneToolStripMenuItem"
        Me.PhoneToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.PhoneToolStripMenuItem.Text = "Phone"
        '
        'EmailToolStripMenuItem
        '
        Me.EmailToolStripMenuItem.Name = "EmailToolStripMenuItem"
        Me.EmailToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.EmailToolStripMenuItem.Text = "Email"
        '
        'Address1ToolStripMenuItem
        '
        Me.Address1ToolStripMenuItem.Name = "Address1ToolStripMenuItem"
        Me.Address1ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.Address1ToolStripMenuItem.Text = "Address1"
        '
        'Address2ToolStripMenuItem
        '
        Me.Address2ToolStripMenuItem.Name = "Address2ToolStripMenuItem"
        Me.Address2ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.Address2ToolStripMenuItem.Text = "Address2"
        '
        'Address3ToolStripMenuItem
        '
        Me.Address3ToolStripMenuItem.Name = "Address3ToolStripMenuItem"
        Me.Address3ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.Address3ToolStripMenuItem.Text = "Address3"
        '
        'Address4ToolStripMenuItem
        '
        Me.Address4ToolStripMenuItem.Name = "Address4ToolStripMenuItem"
        Me.Address4ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.Address4ToolStripMenuItem.Text = "Address4"
        '
        'Address5ToolStripMenuItem
        '
        Me.Address5ToolStripMenuItem.Name = "Address5ToolStripMenuItem"
        Me.Address5ToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.Address5ToolStripMenuItem.Text = "Address5"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 22)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(47, 19)
        Me.ToolStripButton1.Text = "Bold"
        Me.ToolStripButton1.Visible = False
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(50, 19)
        Me.ToolStripButton2.Text = "Italic"
        Me.ToolStripButton2.Visible = False
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(72, 19)
        Me.ToolStripButton3.Text = "Underline"
        Me.ToolStripButton3.Visible = False
        '
        'ToolStripLeftAllign
        '
        Me.ToolStripLeftAllign.Image = CType(resources.GetObject("ToolStripLeftAllign.Image"), System.Drawing.Image)
        Me.ToolStripLeftAllign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripLeftAllign.Name = "ToolStripLeftAllign"
        Me.ToolStripLeftAllign.Size = New System.Drawing.Size(74, 19)
        Me.ToolStripLeftAllign.Text = "Left Allign"
        '
        'ToolStripRightAllign
        '
        Me.ToolStripRightAllign.Image = CType(resources.GetObject("ToolStripRightAllign.Image"), System.Drawing.Image)
        Me.ToolStripRightAllign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripRightAllign.Name = "ToolStripRightAllign"
        Me.ToolStripRightAllign.Size = New System.Drawing.Size(80, 19)
        Me.ToolStripRightAllign.Text = "Right Allign"
        '
        'ToolStripCentreAllign
        '
        Me.ToolStripCentreAllign.Image = CType(resources.GetObject("ToolStripCentreAllign.Image"), System.Drawing.Image)
        Me.ToolStripCentreAllign.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripCentreAllign.Name = "ToolStripCentreAllign"
        Me.ToolStripCentreAllign.Size = New System.Drawing.Size(88, 19)
        Me.ToolStripCentreAllign.Text = "Centre Allign"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 22)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(51, 19)
        Me.ToolStripLabel3.Text = "Font Size"
        '
        'ToolStripFontSize
        '
        Me.ToolStripFontSize.AutoSize = False
        Me.ToolStripFontSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripFontSize.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripFontSize.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "36", "48"})
        Me.ToolStripFontSize.Name = "ToolStripFontSize"
        Me.ToolStripFontSize.Size = New System.Drawing.Size(40, 21)
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(29, 19)
        Me.ToolStripLabel4.Text = "Font"
        '
        'ToolStripFont
        '
        Me.ToolStripFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripFont.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripFont.Name = "ToolStripFont"
        Me.ToolStripFont.Size = New System.Drawing.Size(121, 22)
        '
        'lstAttachment
        '
        Me.lstAttachment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstAttachment.FormattingEnabled = True
        Me.lstAttachment.Location = New System.Drawing.Point(93, 47)
        Me.lstAttachment.Name = "lstAttachment"
        Me.lstAttachment.Size = New System.Drawing.Size(825, 43)
        Me.lstAttachment.TabIndex = 39
        '
        'txtSubject
        '
        Me.txtSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubject.Location = New System.Drawing.Point(93, 103)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(825, 20)
        Me.txtSubject.TabIndex = 33
        '
        'txtFrom
        '
        Me.txtFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFrom.Location = New System.Drawing.Point(93, 18)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(825, 20)
        Me.txtFrom.TabIndex = 30
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Message:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Subject:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 51)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Attachments:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "From :"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripEmail, Me.ToolStripSend, Me.ToolStripAddAttach, Me.ToolStripRemoveAttachment, Me.ToolStripSeparator3, Me.ToolStripLetter, Me.btnPageSetup, Me.btnPrintPreview, Me.btnPrint, Me.ToolStripPreviewEmail, Me.ToolStripBack, Me.ToolStripCancel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(943, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripEmail
        '
        Me.ToolStripEmail.Checked = True
        Me.ToolStripEmail.CheckOnClick = True
        Me.ToolStripEmail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripEmail.Image = CType(resources.GetObject("ToolStripEmail.Image"), System.Drawing.Image)
        Me.ToolStripEmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripEmail.Name = "ToolStripEmail"
        Me.ToolStripEmail.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripEmail.Text = "Emai"
        Me.ToolStripEmail.Visible = False
        '
        'ToolStripSend
        '
        Me.ToolStripSend.Image = CType(resources.GetObject("ToolStripSend.Image"), System.Drawing.Image)
        Me.ToolStripSend.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSend.Name = "ToolStripSend"
        Me.ToolStripSend.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripSend.Text = "Send"
        '
        'ToolStripAddAttach
        '
        Me.ToolStripAddAttach.Image = CType(resources.GetObject("ToolStripAddAttach.Image"), System.Drawing.Image)
        Me.ToolStripAddAttach.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripAddAttach.Name = "ToolStripAddAttach"
        Me.ToolStripAddAttach.Size = New System.Drawing.Size(105, 22)
        Me.ToolStripAddAttach.Text = "Add Attachment"
        '
        'ToolStripRemoveAttachment
        '
        Me.ToolStripRemoveAttachment.Image = CType(resources.GetObject("ToolStripRemoveAttachment.Image"), System.Drawing.Image)
        Me.ToolStripRemoveAttachment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripRemoveAttachment.Name = "ToolStripRemoveAttachment"
        Me.ToolStripRemoveAttachment.Size = New System.Drawing.Size(125, 22)
        Me.ToolStripRemoveAttachment.Text = "Remove Attachment"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLetter
        '
        Me.ToolStripLetter.CheckOnClick = True
        Me.ToolStripLetter.Image = CType(resources.GetObject("ToolStripLetter.Image"), System.Drawing.Image)
        Me.ToolStripLetter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripLetter.Name = "ToolStripLetter"
        Me.ToolStripLetter.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLetter.Text = "Letter"
        Me.ToolStripLetter.Visible = False
        '
        'btnPageSetup
        '
        Me.btnPageSetup.Enabled = False
        Me.btnPageSetup.Image = CType(resources.GetObject("btnPageSetup.Image"), System.Drawing.Image)
        Me.btnPageSetup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPageSetup.Name = "btnPageSetup"
        Me.btnPageSetup.Size = New System.Drawing.Size(82, 22)
        Me.btnPageSetup.Text = "Page Setup"
        Me.btnPageSetup.Visible = False
        '
        'btnPrintPreview
        '
        Me.btnPrintPreview.Enabled = False
        Me.btnPrintPreview.Image = CType(resources.GetObject("btnPrintPreview.Image"), System.Drawing.Image)
        Me.btnPrintPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrintPreview.Name = "btnPrintPreview"
        Me.btnPrintPreview.Size = New System.Drawing.Size(90, 22)
        Me.btnPrintPreview.Text = "Print Preview"
        Me.btnPrintPreview.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(49, 22)
        Me.btnPrint.Text = "Print"
        Me.btnPrint.Visible = False
        '
        'ToolStripPreviewEmail
        '
        Me.ToolStripPreviewEmail.Image = CType(resources.GetObject("ToolStripPreviewEmail.Image"), System.Drawing.Image)
        Me.ToolStripPreviewEmail.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripPreviewEmail.Name = "ToolStripPreviewEmail"
        Me.ToolStripPreviewEmail.Size = New System.Drawing.Size(92, 22)
        Me.ToolStripPreviewEmail.Text = "Preview Email"
        '
        'ToolStripBack
        '
        Me.ToolStripBack.Enabled = False
        Me.ToolStripBack.Image = CType(resources.GetObject("ToolStripBack.Image"), System.Drawing.Image)
        Me.ToolStripBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripBack.Name = "ToolStripBack"
        Me.ToolStripBack.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripBack.Text = "Back"
        '
        'ToolStripCancel
        '
        Me.ToolStripCancel.Image = CType(resources.GetObject("ToolStripCancel.Image"), System.Drawing.Image)
        Me.ToolStripCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripCancel.Name = "ToolStripCancel"
        Me.ToolStripCancel.Size = New System.Drawing.Size(59, 22)
        Me.ToolStripCancel.Text = "Cancel"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.CustomersDataGrid)
        Me.GroupBox2.Controls.Add(Me.Selected_results)
        Me.GroupBox2.Controls.Add(Me.ToolStrip2)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 519)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(940, 218)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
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
        'Selected_results
        '
        Me.Selected_results.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.All_cmd})
        Me.Selected_results.Location = New System.Drawing.Point(3, 41)
        Me.Selected_results.Name = "Selected_results"
        Me.Selected_results.Size = New System.Drawing.Size(934, 25)
        Me.Selected_results.TabIndex = 42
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
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cboCustGroup, Me.ToolStripLabel1, Me.ToolStripSeparator1, Me.ToolStripLabel2, Me.Filter_txt, Me.btnRunFilter, Me.Count_lbl, Me.ToolStripSeparator2, Me.ToolStripRemove})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 16)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(934, 25)
        Me.ToolStrip2.TabIndex = 2
        Me.ToolStrip2.Text = "ToolStrip2"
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
        'ToolStripRemove
        '
        Me.ToolStripRemove.Image = CType(resources.GetObject("ToolStripRemove.Image"), System.Drawing.Image)
        Me.ToolStripRemove.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripRemove.Name = "ToolStripRemove"
        Me.ToolStripRemove.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripRemove.Text = "Remove Line(s)"
        '
        'OFD
        '
        Me.OFD.DefaultExt = "*.*"
        Me.OFD.InitialDirectory = "c:\"
        Me.OFD.Multiselect = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'CustGroupsBindingSource
        '
        Me.CustGroupsBindingSource.DataMember = "CustGroups"
        Me.CustGroupsBindingSource.DataSource = Me.DSCustomers
        '
        'CustGroupsTableAdapter
        '
        Me.CustGroupsTableAdapter.ClearBeforeFill = True
        '
        'DSEmails
        '
        Me.DSEmails.DataSetName = "DSEmails"
        Me.DSEmails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmailHistoryBindingSource
        '
        Me.EmailHistoryBindingSource.DataMember = "EmailHistory"
        Me.EmailHistoryBindingSource.DataSource = Me.DSEmails
        '
        'EmailHistoryTableAdapter
        '
        Me.EmailHistoryTableAdapter.ClearBeforeFill = True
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomersDataGrid.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.CustomersDataGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CustomersDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PaddedCustID, Me.CustomerName, Me.Address1, Me.Address2, Me.Address3, Me.Address4, Me.Address5, Me.Phone, Me.Email})
        Me.CustomersDataGrid.DataSource = Me.CustomersBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CustomersDataGrid.DefaultCellStyle = DataGridViewCellStyle2
        Me.CustomersDataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomersDataGrid.Location = New System.Drawing.Point(3, 66)
        Me.CustomersDataGrid.MultiSelect = False
        Me.CustomersDataGrid.Name = "CustomersDataGrid"
        Me.CustomersDataGrid.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CustomersDataGrid.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.CustomersDataGrid.RowHeadersVisible = False
        Me.CustomersDataGrid.RowTemplate.Height = 18
        Me.CustomersDataGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.CustomersDataGrid.Size = New System.Drawing.Size(934, 149)
        Me.CustomersDataGrid.TabIndex = 43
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
        'ContComms
        '
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ContComms"
        Me.Size = New System.Drawing.Size(943, 744)
        Me.TabImage = CType(resources.GetObject("$this.TabImage"), System.Drawing.Image)
        Me.Text = "Email"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSCustomers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Selected_results.ResumeLayout(False)
        Me.Selected_results.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.CustGroupsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSEmails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSCustomers As LorriLix.DSCustomers
    Friend WithEvents CustomersTableAdapter As LorriLix.DSCustomersTableAdapters.CustomersTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents cboCustGroup As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Filter_txt As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnRunFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents Count_lbl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripRemove As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lstAttachment As System.Windows.Forms.ListBox
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripEmail As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLetter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSend As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripAddAttach As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripRemoveAttachment As System.Windows.Forms.ToolStripButton
    Friend WithEvents CustGroupsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustGroupsTableAdapter As LorriLix.DSCustomersTableAdapters.CustGroupsTableAdapter
    Friend WithEvents CustomersDataGrid As LorriLix.MegaDataGridView
    Friend WithEvents PaddedCustID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Address5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Phone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Selected_results As System.Windows.Forms.ToolStrip
    Friend WithEvents All_cmd As System.Windows.Forms.ToolStripButton
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripInsertCustomerField As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CustomerIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomerNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PhoneToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Address1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Address2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Address3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Address4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Address5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLeftAllign As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripRightAllign As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCentreAllign As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripFontSize As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripFont As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents txtMessage As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents btnPageSetup As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrintPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMessage2 As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents ToolStripPreviewEmail As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents DSEmails As LorriLix.DSEmails
    Friend WithEvents EmailHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmailHistoryTableAdapter As LorriLix.DSEmailsTableAdapters.EmailHistoryTableAdapter


End Class
