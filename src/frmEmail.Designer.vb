<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmail))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtMessage = New RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
        Me.GetEmailByEmailIDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSEmails = New LorriLix.DSEmails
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
        Me.OFD = New System.Windows.Forms.OpenFileDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSend = New System.Windows.Forms.ToolStripButton
        Me.ToolStripAddAttach = New System.Windows.Forms.ToolStripButton
        Me.ToolStripRemoveAttachment = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.btnPageSetup = New System.Windows.Forms.ToolStripButton
        Me.btnPrintPreview = New System.Windows.Forms.ToolStripButton
        Me.btnPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSaveClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripCancel = New System.Windows.Forms.ToolStripButton
        Me.Get_Email_By_EmailIDTableAdapter = New LorriLix.DSEmailsTableAdapters.Get_Email_By_EmailIDTableAdapter
        Me.DsEmails1 = New LorriLix.DSEmails
        Me.EmailHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmailHistoryTableAdapter = New LorriLix.DSEmailsTableAdapters.EmailHistoryTableAdapter
        Me.GroupBox1.SuspendLayout()
        CType(Me.GetEmailByEmailIDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSEmails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip3.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DsEmails1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmailHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GroupBox1.Location = New System.Drawing.Point(0, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(942, 560)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        '
        'txtMessage
        '
        Me.txtMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtMessage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetEmailByEmailIDBindingSource, "Body", True))
        Me.txtMessage.Location = New System.Drawing.Point(93, 171)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(837, 358)
        Me.txtMessage.TabIndex = 48
        Me.txtMessage.Text = ""
        '
        'GetEmailByEmailIDBindingSource
        '
        Me.GetEmailByEmailIDBindingSource.DataMember = "Get_Email_By_EmailID"
        Me.GetEmailByEmailIDBindingSource.DataSource = Me.DSEmails
        '
        'DSEmails
        '
        Me.DSEmails.DataSetName = "DSEmails"
        Me.DSEmails.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.ToolStrip3.Size = New System.Drawing.Size(841, 22)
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
        Me.lstAttachment.Size = New System.Drawing.Size(841, 43)
        Me.lstAttachment.TabIndex = 39
        '
        'txtSubject
        '
        Me.txtSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubject.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetEmailByEmailIDBindingSource, "Subject", True))
        Me.txtSubject.Location = New System.Drawing.Point(93, 103)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(841, 20)
        Me.txtSubject.TabIndex = 33
        '
        'txtFrom
        '
        Me.txtFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFrom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GetEmailByEmailIDBindingSource, "EmailFrom", True))
        Me.txtFrom.Location = New System.Drawing.Point(93, 18)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(841, 20)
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
        'OFD
        '
        Me.OFD.DefaultExt = "*.*"
        Me.OFD.InitialDirectory = "c:\"
        Me.OFD.Multiselect = True
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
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
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSend, Me.ToolStripAddAttach, Me.ToolStripRemoveAttachment, Me.ToolStripSeparator3, Me.btnPageSetup, Me.btnPrintPreview, Me.btnPrint, Me.ToolStripSeparator1, Me.ToolStripSave, Me.ToolStripSaveClose, Me.ToolStripCancel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(942, 25)
        Me.ToolStrip1.TabIndex = 7
        Me.ToolStrip1.Text = "ToolStrip1"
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
        'btnPageSetup
        '
        Me.btnPageSetup.Image = CType(resources.GetObject("btnPageSetup.Image"), System.Drawing.Image)
        Me.btnPageSetup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPageSetup.Name = "btnPageSetup"
        Me.btnPageSetup.Size = New System.Drawing.Size(82, 22)
        Me.btnPageSetup.Text = "Page Setup"
        '
        'btnPrintPreview
        '
        Me.btnPrintPreview.Image = CType(resources.GetObject("btnPrintPreview.Image"), System.Drawing.Image)
        Me.btnPrintPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrintPreview.Name = "btnPrintPreview"
        Me.btnPrintPreview.Size = New System.Drawing.Size(90, 22)
        Me.btnPrintPreview.Text = "Print Preview"
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(49, 22)
        Me.btnPrint.Text = "Print"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSave
        '
        Me.ToolStripSave.Image = CType(resources.GetObject("ToolStripSave.Image"), System.Drawing.Image)
        Me.ToolStripSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSave.Name = "ToolStripSave"
        Me.ToolStripSave.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripSave.Text = "Save"
        '
        'ToolStripSaveClose
        '
        Me.ToolStripSaveClose.Image = CType(resources.GetObject("ToolStripSaveClose.Image"), System.Drawing.Image)
        Me.ToolStripSaveClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSaveClose.Name = "ToolStripSaveClose"
        Me.ToolStripSaveClose.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripSaveClose.Text = "Save and Close"
        '
        'ToolStripCancel
        '
        Me.ToolStripCancel.Image = CType(resources.GetObject("ToolStripCancel.Image"), System.Drawing.Image)
        Me.ToolStripCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripCancel.Name = "ToolStripCancel"
        Me.ToolStripCancel.Size = New System.Drawing.Size(59, 22)
        Me.ToolStripCancel.Text = "Cancel"
        '
        'Get_Email_By_EmailIDTableAdapter
        '
        Me.Get_Email_By_EmailIDTableAdapter.ClearBeforeFill = True
        '
        'DsEmails1
        '
        Me.DsEmails1.DataSetName = "DSEmails"
        Me.DsEmails1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmailHistoryBindingSource
        '
        Me.EmailHistoryBindingSource.DataMember = "EmailHistory"
        Me.EmailHistoryBindingSource.DataSource = Me.DsEmails1
        '
        'EmailHistoryTableAdapter
        '
        Me.EmailHistoryTableAdapter.ClearBeforeFill = True
        '
        'frmEmail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(942, 589)
        Me.ControlBox = False
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmEmail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Email"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GetEmailByEmailIDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSEmails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DsEmails1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmailHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtMessage As RichTextBoxPrintCtrl.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl
    Friend WithEvents GetEmailByEmailIDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSEmails As LorriLix.DSEmails
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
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
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLeftAllign As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripRightAllign As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCentreAllign As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripFontSize As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripFont As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents lstAttachment As System.Windows.Forms.ListBox
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Get_Email_By_EmailIDTableAdapter As LorriLix.DSEmailsTableAdapters.Get_Email_By_EmailIDTableAdapter
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents DsEmails1 As LorriLix.DSEmails
    Friend WithEvents EmailHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmailHistoryTableAdapter As LorriLix.DSEmailsTableAdapters.EmailHistoryTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSend As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripAddAttach As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripRemoveAttachment As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPageSetup As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrintPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSaveClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
