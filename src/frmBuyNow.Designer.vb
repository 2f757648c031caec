<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuyNow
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
        Me.lblMain = New System.Windows.Forms.Label
        Me.cmdBuyNow = New System.Windows.Forms.Button
        Me.lblUsers = New System.Windows.Forms.Label
        Me.grpLicenceKey = New System.Windows.Forms.GroupBox
        Me.Licence4 = New System.Windows.Forms.TextBox
        Me.Licence3 = New System.Windows.Forms.TextBox
        Me.Licence2 = New System.Windows.Forms.TextBox
        Me.Licence1 = New System.Windows.Forms.TextBox
        Me.cboUsers = New System.Windows.Forms.ComboBox
        Me.lblBaseKey = New System.Windows.Forms.Label
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdReset = New System.Windows.Forms.Button
        Me.lblNoOfUsers = New System.Windows.Forms.Label
        Me.grpLicenceKey.SuspendLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMain
        '
        Me.lblMain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMain.Location = New System.Drawing.Point(12, 13)
        Me.lblMain.Name = "lblMain"
        Me.lblMain.Size = New System.Drawing.Size(383, 97)
        Me.lblMain.TabIndex = 0
        Me.lblMain.Text = "You are currently operating JalroBex Lite, to upgradeto the Pro version, s" & _
            "elect the number of users you require then select Buy Now."
        '
        'cmdBuyNow
        '
        Me.cmdBuyNow.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdBuyNow.Location = New System.Drawing.Point(226, 223)
        Me.cmdBuyNow.Name = "cmdBuyNow"
        Me.cmdBuyNow.Size = New System.Drawing.Size(78, 22)
        Me.cmdBuyNow.TabIndex = 1
        Me.cmdBuyNow.Text = "Buy Now"
        Me.cmdBuyNow.UseVisualStyleBackColor = False
        '
        'lblUsers
        '
        Me.lblUsers.AutoSize = True
        Me.lblUsers.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsers.Location = New System.Drawing.Point(192, 115)
        Me.lblUsers.Name = "lblUsers"
        Me.lblUsers.Size = New System.Drawing.Size(41, 15)
        Me.lblUsers.TabIndex = 12
        Me.lblUsers.Text = "Users"
        '
        'grpLicenceKey
        '
        Me.grpLicenceKey.Controls.Add(Me.Licence4)
        Me.grpLicenceKey.Controls.Add(Me.Licence3)
        Me.grpLicenceKey.Controls.Add(Me.Licence2)
        Me.grpLicenceKey.Controls.Add(Me.Licence1)
        Me.grpLicenceKey.Location = New System.Drawing.Point(28, 140)
        Me.grpLicenceKey.Name = "grpLicenceKey"
        Me.grpLicenceKey.Size = New System.Drawing.Size(360, 77)
        Me.grpLicenceKey.TabIndex = 16
        Me.grpLicenceKey.TabStop = False
        Me.grpLicenceKey.Text = "Licence Key"
        '
        'Licence4
        '
        Me.Licence4.Enabled = False
        Me.Licence4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Licence4.Location = New System.Drawing.Point(254, 28)
        Me.Licence4.MaxLength = 6
        Me.Licence4.Name = "Licence4"
        Me.Licence4.Size = New System.Drawing.Size(67, 21)
        Me.Licence4.TabIndex = 14
        Me.Licence4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Licence3
        '
        Me.Licence3.Enabled = False
        Me.Licence3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Licence3.Location = New System.Drawing.Point(181, 28)
        Me.Licence3.MaxLength = 6
        Me.Licence3.Name = "Licence3"
        Me.Licence3.Size = New System.Drawing.Size(67, 21)
        Me.Licence3.TabIndex = 13
        Me.Licence3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Licence2
        '
        Me.Licence2.Enabled = False
        Me.Licence2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Licence2.Location = New System.Drawing.Point(108, 28)
        Me.Licence2.MaxLength = 6
        Me.Licence2.Name = "Licence2"
        Me.Licence2.Size = New System.Drawing.Size(67, 21)
        Me.Licence2.TabIndex = 12
        Me.Licence2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Licence1
        '
        Me.Licence1.Enabled = False
        Me.Licence1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Licence1.Location = New System.Drawing.Point(35, 28)
        Me.Licence1.MaxLength = 6
        Me.Licence1.Name = "Licence1"
        Me.Licence1.Size = New System.Drawing.Size(67, 21)
        Me.Licence1.TabIndex = 11
        Me.Licence1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboUsers
        '
        Me.cboUsers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUsers.FormattingEnabled = True
        Me.cboUsers.Location = New System.Drawing.Point(246, 113)
        Me.cboUsers.Name = "cboUsers"
        Me.cboUsers.Size = New System.Drawing.Size(88, 21)
        Me.cboUsers.TabIndex = 15
        '
        'lblBaseKey
        '
        Me.lblBaseKey.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseKey.ForeColor = System.Drawing.Color.Red
        Me.lblBaseKey.Location = New System.Drawing.Point(57, 114)
        Me.lblBaseKey.Name = "lblBaseKey"
        Me.lblBaseKey.Size = New System.Drawing.Size(292, 23)
        Me.lblBaseKey.TabIndex = 14
        Me.lblBaseKey.Text = "123456-123456-123456-123456"
        Me.lblBaseKey.Visible = False
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'cmdCancel
        '
        Me.cmdCancel.AccessibleName = ""
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCancel.Location = New System.Drawing.Point(310, 223)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(78, 22)
        Me.cmdCancel.TabIndex = 17
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdReset
        '
        Me.cmdReset.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdReset.Location = New System.Drawing.Point(28, 223)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(78, 22)
        Me.cmdReset.TabIndex = 18
        Me.cmdReset.Text = "Reset"
        Me.cmdReset.UseVisualStyleBackColor = False
        Me.cmdReset.Visible = False
        '
        'lblNoOfUsers
        '
        Me.lblNoOfUsers.AutoSize = True
        Me.lblNoOfUsers.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoOfUsers.Location = New System.Drawing.Point(77, 114)
        Me.lblNoOfUsers.Name = "lblNoOfUsers"
        Me.lblNoOfUsers.Size = New System.Drawing.Size(163, 15)
        Me.lblNoOfUsers.TabIndex = 19
        Me.lblNoOfUsers.Text = "Number of users selected = "
        Me.lblNoOfUsers.Visible = False
        '
        'frmBuyNow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(407, 263)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblNoOfUsers)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.grpLicenceKey)
        Me.Controls.Add(Me.cboUsers)
        Me.Controls.Add(Me.lblBaseKey)
        Me.Controls.Add(Me.lblUsers)
        Me.Controls.Add(Me.cmdBuyNow)
        Me.Controls.Add(Me.lblMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmBuyNow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buy Now"
        Me.grpLicenceKey.ResumeLayout(False)
        Me.grpLicenceKey.PerformLayout()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMain As System.Windows.Forms.Label
    Friend WithEvents cmdBuyNow As System.Windows.Forms.Button
    Friend WithEvents lblUsers As System.Windows.Forms.Label
    Friend WithEvents grpLicenceKey As System.Windows.Forms.GroupBox
    Friend WithEvents Licence4 As System.Windows.Forms.TextBox
    Friend WithEvents Licence3 As System.Windows.Forms.TextBox
    Friend WithEvents Licence2 As System.Windows.Forms.TextBox
    Friend WithEvents Licence1 As System.Windows.Forms.TextBox
    Friend WithEvents cboUsers As System.Windows.Forms.ComboBox
    Friend WithEvents lblBaseKey As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents lblNoOfUsers As System.Windows.Forms.Label
End Class
