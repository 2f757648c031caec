<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
	Partial Class LoginForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents Password_txt As System.Windows.Forms.TextBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents Users_cmb As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoginForm))
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.UsernameLabel = New System.Windows.Forms.Label
        Me.PasswordLabel = New System.Windows.Forms.Label
        Me.Password_txt = New System.Windows.Forms.TextBox
        Me.OK = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.Users_cmb = New System.Windows.Forms.ComboBox
        Me.Quick_cmd = New System.Windows.Forms.Button
        Me.lblLogon = New System.Windows.Forms.Label
        Me.DsUsers1 = New LorriLix.DSUsers
        Me.UsersTableAdapter1 = New LorriLix.DSUsersTableAdapters.UsersTableAdapter
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsUsers1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(11, -14)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(390, 145)
        Me.LogoPictureBox.TabIndex = 0
        Me.LogoPictureBox.TabStop = False
        '
        'UsernameLabel
        '
        Me.UsernameLabel.Location = New System.Drawing.Point(33, 125)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(67, 23)
        Me.UsernameLabel.TabIndex = 0
        Me.UsernameLabel.Text = "Username:"
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(33, 151)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(61, 23)
        Me.PasswordLabel.TabIndex = 2
        Me.PasswordLabel.Text = "Password:"
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Password_txt
        '
        Me.Password_txt.Location = New System.Drawing.Point(100, 154)
        Me.Password_txt.Name = "Password_txt"
        Me.Password_txt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password_txt.Size = New System.Drawing.Size(252, 20)
        Me.Password_txt.TabIndex = 1
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.OK.Cursor = System.Windows.Forms.Cursors.Default
        Me.OK.Location = New System.Drawing.Point(184, 223)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(94, 23)
        Me.OK.TabIndex = 2
        Me.OK.Text = "&OK"
        Me.OK.UseVisualStyleBackColor = False
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(294, 223)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(94, 23)
        Me.Cancel.TabIndex = 3
        Me.Cancel.Text = "&Cancel"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'Users_cmb
        '
        Me.Users_cmb.FormattingEnabled = True
        Me.Users_cmb.Location = New System.Drawing.Point(100, 127)
        Me.Users_cmb.Name = "Users_cmb"
        Me.Users_cmb.Size = New System.Drawing.Size(252, 21)
        Me.Users_cmb.TabIndex = 0
        '
        'Quick_cmd
        '
        Me.Quick_cmd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Quick_cmd.Enabled = False
        Me.Quick_cmd.Location = New System.Drawing.Point(20, 223)
        Me.Quick_cmd.Name = "Quick_cmd"
        Me.Quick_cmd.Size = New System.Drawing.Size(86, 23)
        Me.Quick_cmd.TabIndex = 7
        Me.Quick_cmd.Text = "Quick Logon"
        Me.Quick_cmd.UseVisualStyleBackColor = False
        Me.Quick_cmd.Visible = False
        '
        'lblLogon
        '
        Me.lblLogon.ForeColor = System.Drawing.Color.Blue
        Me.lblLogon.Location = New System.Drawing.Point(12, 177)
        Me.lblLogon.Name = "lblLogon"
        Me.lblLogon.Size = New System.Drawing.Size(389, 43)
        Me.lblLogon.TabIndex = 8
        Me.lblLogon.Text = "The Administrator password is currently set to 'admin' we recommend you change th" & _
            "is in the administrator options. This message will be displayed until the passwo" & _
            "rd is changed."
        Me.lblLogon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLogon.Visible = False
        '
        'DsUsers1
        '
        Me.DsUsers1.DataSetName = "DSUsers"
        Me.DsUsers1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UsersTableAdapter1
        '
        Me.UsersTableAdapter1.ClearBeforeFill = True
        '
        'LoginForm
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(404, 253)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblLogon)
        Me.Controls.Add(Me.Quick_cmd)
        Me.Controls.Add(Me.Users_cmb)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Password_txt)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.UsernameLabel)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoginForm"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LorriLix Logon"
        CType(Me.LogoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsUsers1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Quick_cmd As System.Windows.Forms.Button
    Friend WithEvents DsUsers1 As LorriLix.DSUsers
    Friend WithEvents UsersTableAdapter1 As LorriLix.DSUsersTableAdapters.UsersTableAdapter
    Friend WithEvents lblLogon As System.Windows.Forms.Label

End Class
