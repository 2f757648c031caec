<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegister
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblCompany = New System.Windows.Forms.Label
        Me.txtCompany = New System.Windows.Forms.TextBox
        Me.lblContact = New System.Windows.Forms.Label
        Me.txtContact = New System.Windows.Forms.TextBox
        Me.lblPhone = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.lblCountry = New System.Windows.Forms.Label
        Me.txtCountry = New System.Windows.Forms.TextBox
        Me.lblSector = New System.Windows.Forms.Label
        Me.txtSector = New System.Windows.Forms.TextBox
        Me.lblFoundUs = New System.Windows.Forms.Label
        Me.cmbFoundUs = New System.Windows.Forms.ComboBox
        Me.lblFoundUsOther = New System.Windows.Forms.Label
        Me.txtFoundUsOther = New System.Windows.Forms.TextBox
        Me.lblUsers = New System.Windows.Forms.Label
        Me.numUsers = New System.Windows.Forms.NumericUpDown
        Me.btnSubmit = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        CType(Me.numUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(348, 45)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Please register your free copy of JalroBex by filling in your details below."
        '
        'lblCompany
        '
        Me.lblCompany.AutoSize = True
        Me.lblCompany.Location = New System.Drawing.Point(12, 73)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.TabIndex = 20
        Me.lblCompany.Text = "Company:"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(130, 70)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(230, 20)
        Me.txtCompany.TabIndex = 0
        '
        'lblContact
        '
        Me.lblContact.AutoSize = True
        Me.lblContact.Location = New System.Drawing.Point(12, 101)
        Me.lblContact.Name = "lblContact"
        Me.lblContact.TabIndex = 21
        Me.lblContact.Text = "Contact Name:"
        '
        'txtContact
        '
        Me.txtContact.Location = New System.Drawing.Point(130, 98)
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(230, 20)
        Me.txtContact.TabIndex = 1
        '
        'lblPhone
        '
        Me.lblPhone.AutoSize = True
        Me.lblPhone.Location = New System.Drawing.Point(12, 129)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.TabIndex = 22
        Me.lblPhone.Text = "Phone:"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(130, 126)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(230, 20)
        Me.txtPhone.TabIndex = 2
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Location = New System.Drawing.Point(12, 157)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.TabIndex = 23
        Me.lblEmail.Text = "Email:"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(130, 154)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(230, 20)
        Me.txtEmail.TabIndex = 3
        '
        'lblCountry
        '
        Me.lblCountry.AutoSize = True
        Me.lblCountry.Location = New System.Drawing.Point(12, 185)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.TabIndex = 24
        Me.lblCountry.Text = "Country:"
        '
        'txtCountry
        '
        Me.txtCountry.Location = New System.Drawing.Point(130, 182)
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Size = New System.Drawing.Size(230, 20)
        Me.txtCountry.TabIndex = 4
        '
        'lblSector
        '
        Me.lblSector.AutoSize = True
        Me.lblSector.Location = New System.Drawing.Point(12, 213)
        Me.lblSector.Name = "lblSector"
        Me.lblSector.TabIndex = 25
        Me.lblSector.Text = "Business Sector:"
        '
        'txtSector
        '
        Me.txtSector.Location = New System.Drawing.Point(130, 210)
        Me.txtSector.Name = "txtSector"
        Me.txtSector.Size = New System.Drawing.Size(230, 20)
        Me.txtSector.TabIndex = 5
        '
        'lblFoundUs
        '
        Me.lblFoundUs.AutoSize = True
        Me.lblFoundUs.Location = New System.Drawing.Point(12, 241)
        Me.lblFoundUs.Name = "lblFoundUs"
        Me.lblFoundUs.TabIndex = 26
        Me.lblFoundUs.Text = "How did you find us?"
        '
        'cmbFoundUs
        '
        Me.cmbFoundUs.FormattingEnabled = True
        Me.cmbFoundUs.Items.AddRange(New Object() {"Search engine", "Magazine", "Recommendation", "Other"})
        Me.cmbFoundUs.Location = New System.Drawing.Point(130, 238)
        Me.cmbFoundUs.Name = "cmbFoundUs"
        Me.cmbFoundUs.Size = New System.Drawing.Size(230, 21)
        Me.cmbFoundUs.TabIndex = 6
        '
        'lblFoundUsOther
        '
        Me.lblFoundUsOther.AutoSize = True
        Me.lblFoundUsOther.Location = New System.Drawing.Point(12, 269)
        Me.lblFoundUsOther.Name = "lblFoundUsOther"
        Me.lblFoundUsOther.TabIndex = 27
        Me.lblFoundUsOther.Text = "Other:"
        '
        'txtFoundUsOther
        '
        Me.txtFoundUsOther.Location = New System.Drawing.Point(130, 266)
        Me.txtFoundUsOther.Name = "txtFoundUsOther"
        Me.txtFoundUsOther.Size = New System.Drawing.Size(230, 20)
        Me.txtFoundUsOther.TabIndex = 7
        '
        'lblUsers
        '
        Me.lblUsers.AutoSize = True
        Me.lblUsers.Location = New System.Drawing.Point(12, 297)
        Me.lblUsers.Name = "lblUsers"
        Me.lblUsers.TabIndex = 28
        Me.lblUsers.Text = "Number of users:"
        '
        'numUsers
        '
        Me.numUsers.Location = New System.Drawing.Point(130, 294)
        Me.numUsers.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.numUsers.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numUsers.Name = "numUsers"
        Me.numUsers.Size = New System.Drawing.Size(60, 20)
        Me.numUsers.TabIndex = 8
        Me.numUsers.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnSubmit
        '
        Me.btnSubmit.BackColor = System.Drawing.SystemColors.Control
        Me.btnSubmit.Location = New System.Drawing.Point(204, 339)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(75, 23)
        Me.btnSubmit.TabIndex = 9
        Me.btnSubmit.Text = "Register"
        Me.btnSubmit.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(285, 339)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmRegister
        '
        Me.AcceptButton = Me.btnSubmit
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(374, 374)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSubmit)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.lblCompany)
        Me.Controls.Add(Me.txtContact)
        Me.Controls.Add(Me.lblContact)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.lblCountry)
        Me.Controls.Add(Me.txtSector)
        Me.Controls.Add(Me.lblSector)
        Me.Controls.Add(Me.numUsers)
        Me.Controls.Add(Me.lblUsers)
        Me.Controls.Add(Me.txtFoundUsOther)
        Me.Controls.Add(Me.lblFoundUsOther)
        Me.Controls.Add(Me.cmbFoundUs)
        Me.Controls.Add(Me.lblFoundUs)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Register JalroBex"
        CType(Me.numUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCompany As System.Windows.Forms.Label
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents lblContact As System.Windows.Forms.Label
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents lblSector As System.Windows.Forms.Label
    Friend WithEvents txtSector As System.Windows.Forms.TextBox
    Friend WithEvents lblFoundUs As System.Windows.Forms.Label
    Friend WithEvents cmbFoundUs As System.Windows.Forms.ComboBox
    Friend WithEvents lblFoundUsOther As System.Windows.Forms.Label
    Friend WithEvents txtFoundUsOther As System.Windows.Forms.TextBox
    Friend WithEvents lblUsers As System.Windows.Forms.Label
    Friend WithEvents numUsers As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
