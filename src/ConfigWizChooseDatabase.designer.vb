<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfigWizChooseDatabase
    Inherits LorriLix.ConfigWizardBase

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
        Me.radioUseExistingDatabase = New System.Windows.Forms.RadioButton
        Me.radioBlankDatabase = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(341, 18)
        '
        'btnFinish
        '
        Me.btnFinish.Location = New System.Drawing.Point(422, 18)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(0, 289)
        Me.Panel1.Size = New System.Drawing.Size(509, 53)
        '
        'radioUseExistingDatabase
        '
        Me.radioUseExistingDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioUseExistingDatabase.Location = New System.Drawing.Point(12, 170)
        Me.radioUseExistingDatabase.Name = "radioUseExistingDatabase"
        Me.radioUseExistingDatabase.Size = New System.Drawing.Size(358, 52)
        Me.radioUseExistingDatabase.TabIndex = 5
        Me.radioUseExistingDatabase.Text = "Use an existing database from a previous JalroBex installation"
        Me.radioUseExistingDatabase.UseVisualStyleBackColor = True
        '
        'radioBlankDatabase
        '
        Me.radioBlankDatabase.AutoSize = True
        Me.radioBlankDatabase.Checked = True
        Me.radioBlankDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radioBlankDatabase.Location = New System.Drawing.Point(12, 140)
        Me.radioBlankDatabase.Name = "radioBlankDatabase"
        Me.radioBlankDatabase.Size = New System.Drawing.Size(253, 24)
        Me.radioBlankDatabase.TabIndex = 3
        Me.radioBlankDatabase.TabStop = True
        Me.radioBlankDatabase.Text = "Start with a new blank database"
        Me.radioBlankDatabase.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(397, 56)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "To use JalroBex you need to create a database would you like to:"
        '
        'ConfigWizChooseDatabase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(509, 342)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.radioUseExistingDatabase)
        Me.Controls.Add(Me.radioBlankDatabase)
        Me.Name = "ConfigWizChooseDatabase"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.radioBlankDatabase, 0)
        Me.Controls.SetChildIndex(Me.radioUseExistingDatabase, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents radioUseExistingDatabase As System.Windows.Forms.RadioButton
    Friend WithEvents radioBlankDatabase As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
