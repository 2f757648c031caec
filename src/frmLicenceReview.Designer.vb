<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicenceReview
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLicenceReview))
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdUpdateKey = New System.Windows.Forms.Button()
        Me.cmdEditKey = New System.Windows.Forms.Button()
        Me.Licence4 = New System.Windows.Forms.TextBox()
        Me.Licence3 = New System.Windows.Forms.TextBox()
        Me.Licence2 = New System.Windows.Forms.TextBox()
        Me.Licence1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblExpired = New System.Windows.Forms.Label()
        Me.lblLicenceUsers = New System.Windows.Forms.Label()
        Me.lblLicenceExpiry = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.cmdExit = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCancel.Location = New System.Drawing.Point(83, 195)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        Me.cmdCancel.Visible = False
        '
        'cmdUpdateKey
        '
        Me.cmdUpdateKey.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdUpdateKey.Location = New System.Drawing.Point(164, 195)
        Me.cmdUpdateKey.Name = "cmdUpdateKey"
        Me.cmdUpdateKey.Size = New System.Drawing.Size(75, 23)
        Me.cmdUpdateKey.TabIndex = 31
        Me.cmdUpdateKey.Text = "Update"
        Me.cmdUpdateKey.UseVisualStyleBackColor = False
        Me.cmdUpdateKey.Visible = False
        '
        'cmdEditKey
        '
        Me.cmdEditKey.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdEditKey.Location = New System.Drawing.Point(245, 195)
        Me.cmdEditKey.Name = "cmdEditKey"
        Me.cmdEditKey.Size = New System.Drawing.Size(75, 23)
        Me.cmdEditKey.TabIndex = 30
        Me.cmdEditKey.Text = "Edit"
        Me.cmdEditKey.UseVisualStyleBackColor = False
        '
        'Licence4
        '
        Me.Licence4.Enabled = False
        Me.Licence4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Licence4.Location = New System.Drawing.Point(318, 146)
        Me.Licence4.MaxLength = 6
        Me.Licence4.Name = "Licence4"
        Me.Licence4.Size = New System.Drawing.Size(67, 21)
        Me.Licence4.TabIndex = 29
        Me.Licence4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Licence3
        '
        Me.Licence3.Enabled = False
        Me.Licence3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Licence3.Location = New System.Drawing.Point(245, 146)
        Me.Licence3.MaxLength = 6
        Me.Licence3.Name = "Licence3"
        Me.Licence3.Size = New System.Drawing.Size(67, 21)
        Me.Licence3.TabIndex = 28
        Me.Licence3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Licence2
        '
        Me.Licence2.Enabled = False
        Me.Licence2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Licence2.Location = New System.Drawing.Point(172, 146)
        Me.Licence2.MaxLength = 6
        Me.Licence2.Name = "Licence2"
        Me.Licence2.Size = New System.Drawing.Size(67, 21)
        Me.Licence2.TabIndex = 27
        Me.Licence2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Licence1
        '
        Me.Licence1.Enabled = False
        Me.Licence1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Licence1.Location = New System.Drawing.Point(99, 146)
        Me.Licence1.MaxLength = 6
        Me.Licence1.Name = "Licence1"
        Me.Licence1.Size = New System.Drawing.Size(67, 21)
        Me.Licence1.TabIndex = 26
        Me.Licence1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(24, 146)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(66, 13)
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "LicenceKey:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(23, 118)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 13)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "Expiry Date:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(24, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Users:"
        '
        'lblExpired
        '
        Me.lblExpired.ForeColor = System.Drawing.Color.Red
        Me.lblExpired.Location = New System.Drawing.Point(92, 23)
        Me.lblExpired.Name = "lblExpired"
        Me.lblExpired.Size = New System.Drawing.Size(315, 33)
        Me.lblExpired.TabIndex = 32
        Me.lblExpired.Text = "Your JalroBex licence has expired. To extend you licence for another year" & _
            " please click here:"
        Me.lblExpired.Visible = False
        '
        'lblLicenceUsers
        '
        Me.lblLicenceUsers.Location = New System.Drawing.Point(99, 90)
        Me.lblLicenceUsers.Name = "lblLicenceUsers"
        Me.lblLicenceUsers.Size = New System.Drawing.Size(120, 18)
        Me.lblLicenceUsers.TabIndex = 33
        '
        'lblLicenceExpiry
        '
        Me.lblLicenceExpiry.Location = New System.Drawing.Point(99, 118)
        Me.lblLicenceExpiry.Name = "lblLicenceExpiry"
        Me.lblLicenceExpiry.Size = New System.Drawing.Size(120, 18)
        Me.lblLicenceExpiry.TabIndex = 34
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 54)
        Me.PictureBox1.TabIndex = 35
        Me.PictureBox1.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(88, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(297, 47)
        Me.lblTitle.TabIndex = 36
        Me.lblTitle.Text = "Your JalroBex licence detail are displayed below. To add addtional users " & _
            "or extend your licence please click below. "
        Me.lblTitle.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(242, 53)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(145, 13)
        Me.LinkLabel1.TabIndex = 37
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Extend Licence or Add Users"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdExit.Location = New System.Drawing.Point(324, 195)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 23)
        Me.cmdExit.TabIndex = 38
        Me.cmdExit.Text = "&Exit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'frmLicenceReview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(411, 244)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblLicenceExpiry)
        Me.Controls.Add(Me.lblLicenceUsers)
        Me.Controls.Add(Me.lblExpired)
        Me.Controls.Add(Me.cmdUpdateKey)
        Me.Controls.Add(Me.cmdEditKey)
        Me.Controls.Add(Me.Licence4)
        Me.Controls.Add(Me.Licence3)
        Me.Controls.Add(Me.Licence2)
        Me.Controls.Add(Me.Licence1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmLicenceReview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Licence Review"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateKey As System.Windows.Forms.Button
    Friend WithEvents cmdEditKey As System.Windows.Forms.Button
    Friend WithEvents Licence4 As System.Windows.Forms.TextBox
    Friend WithEvents Licence3 As System.Windows.Forms.TextBox
    Friend WithEvents Licence2 As System.Windows.Forms.TextBox
    Friend WithEvents Licence1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblExpired As System.Windows.Forms.Label
    Friend WithEvents lblLicenceUsers As System.Windows.Forms.Label
    Friend WithEvents lblLicenceExpiry As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdExit As System.Windows.Forms.Button
End Class
