<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FieldChooser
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
		Me.lstVisibleColumns = New System.Windows.Forms.ListBox
		Me.lstAvailableColumns = New System.Windows.Forms.ListBox
		Me.btnOK = New System.Windows.Forms.Button
		Me.btnCancel = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.btnRemove = New System.Windows.Forms.Button
		Me.btnAdd = New System.Windows.Forms.Button
		Me.btnMoveUp = New System.Windows.Forms.Button
		Me.btnMoveDown = New System.Windows.Forms.Button
		Me.Button1 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'lstVisibleColumns
		'
		Me.lstVisibleColumns.FormattingEnabled = True
		Me.lstVisibleColumns.Location = New System.Drawing.Point(241, 25)
		Me.lstVisibleColumns.Name = "lstVisibleColumns"
		Me.lstVisibleColumns.Size = New System.Drawing.Size(163, 173)
		Me.lstVisibleColumns.TabIndex = 0
		'
		'lstAvailableColumns
		'
		Me.lstAvailableColumns.FormattingEnabled = True
		Me.lstAvailableColumns.Location = New System.Drawing.Point(12, 25)
		Me.lstAvailableColumns.Name = "lstAvailableColumns"
		Me.lstAvailableColumns.Size = New System.Drawing.Size(163, 173)
		Me.lstAvailableColumns.Sorted = True
		Me.lstAvailableColumns.TabIndex = 1
		'
		'btnOK
		'
		Me.btnOK.Location = New System.Drawing.Point(241, 261)
		Me.btnOK.Name = "btnOK"
		Me.btnOK.Size = New System.Drawing.Size(78, 24)
		Me.btnOK.TabIndex = 2
		Me.btnOK.Text = "OK"
		Me.btnOK.UseVisualStyleBackColor = True
		'
		'btnCancel
		'
		Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnCancel.Location = New System.Drawing.Point(327, 261)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(78, 24)
		Me.btnCancel.TabIndex = 3
		Me.btnCancel.Text = "Cancel"
		Me.btnCancel.UseVisualStyleBackColor = True
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(284, 9)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(80, 13)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "Visible Columns"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(9, 9)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(93, 13)
		Me.Label2.TabIndex = 5
		Me.Label2.Text = "Available Columns"
		'
		'btnRemove
		'
		Me.btnRemove.Location = New System.Drawing.Point(190, 128)
		Me.btnRemove.Name = "btnRemove"
		Me.btnRemove.Size = New System.Drawing.Size(33, 32)
		Me.btnRemove.TabIndex = 6
		Me.btnRemove.Text = "<"
		Me.btnRemove.UseVisualStyleBackColor = True
		'
		'btnAdd
		'
		Me.btnAdd.Location = New System.Drawing.Point(190, 25)
		Me.btnAdd.Name = "btnAdd"
		Me.btnAdd.Size = New System.Drawing.Size(33, 32)
		Me.btnAdd.TabIndex = 7
		Me.btnAdd.Text = ">"
		Me.btnAdd.UseVisualStyleBackColor = True
		'
		'btnMoveUp
		'
		Me.btnMoveUp.Location = New System.Drawing.Point(333, 204)
		Me.btnMoveUp.Name = "btnMoveUp"
		Me.btnMoveUp.Size = New System.Drawing.Size(32, 33)
		Me.btnMoveUp.TabIndex = 8
		Me.btnMoveUp.Text = "U"
		Me.btnMoveUp.UseVisualStyleBackColor = True
		'
		'btnMoveDown
		'
		Me.btnMoveDown.Location = New System.Drawing.Point(371, 204)
		Me.btnMoveDown.Name = "btnMoveDown"
		Me.btnMoveDown.Size = New System.Drawing.Size(33, 33)
		Me.btnMoveDown.TabIndex = 9
		Me.btnMoveDown.Text = "D"
		Me.btnMoveDown.UseVisualStyleBackColor = True
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(190, 63)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(33, 32)
		Me.Button1.TabIndex = 10
		Me.Button1.Text = ">>"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'Button2
		'
		Me.Button2.Location = New System.Drawing.Point(190, 166)
		Me.Button2.Name = "Button2"
		Me.Button2.Size = New System.Drawing.Size(33, 32)
		Me.Button2.TabIndex = 11
		Me.Button2.Text = "<<"
		Me.Button2.UseVisualStyleBackColor = True
		'
		'FieldChooser
		'
		Me.AcceptButton = Me.btnOK
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(416, 297)
		Me.ControlBox = False
		Me.Controls.Add(Me.Button2)
		Me.Controls.Add(Me.Button1)
		Me.Controls.Add(Me.btnMoveDown)
		Me.Controls.Add(Me.btnMoveUp)
		Me.Controls.Add(Me.btnAdd)
		Me.Controls.Add(Me.btnRemove)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.btnOK)
		Me.Controls.Add(Me.lstAvailableColumns)
		Me.Controls.Add(Me.lstVisibleColumns)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "FieldChooser"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Field Chooser"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents lstVisibleColumns As System.Windows.Forms.ListBox
	Friend WithEvents lstAvailableColumns As System.Windows.Forms.ListBox
	Friend WithEvents btnOK As System.Windows.Forms.Button
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents btnRemove As System.Windows.Forms.Button
	Friend WithEvents btnAdd As System.Windows.Forms.Button
	Friend WithEvents btnMoveUp As System.Windows.Forms.Button
	Friend WithEvents btnMoveDown As System.Windows.Forms.Button
	Friend WithEvents Button1 As System.Windows.Forms.Button
	Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
