<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomForm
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
        Me.DockableWindow1 = New TD.SandDock.DockableWindow
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.AddCombo_cmd = New System.Windows.Forms.Button
        Me.AddTextbox_cmd = New System.Windows.Forms.Button
        Me.Addlabel_cmd = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCombo = New System.Windows.Forms.TextBox
        Me.cmdRemoveItem = New System.Windows.Forms.Button
        Me.cmdAddItem = New System.Windows.Forms.Button
        Me.Combo_lst = New System.Windows.Forms.ListBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.y_txt = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Allign_cmb = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.x_txt = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Length_txt = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Text_txt = New System.Windows.Forms.TextBox
        Me.SandDockManager1 = New TD.SandDock.SandDockManager
        Me.CallTab = New TD.SandDock.TabbedDocument
        Me.CallCustom_frame = New System.Windows.Forms.GroupBox
        Me.Mover = New System.Windows.Forms.PictureBox
        Me.BottomRight = New System.Windows.Forms.PictureBox
        Me.BottomMid = New System.Windows.Forms.PictureBox
        Me.MidRight = New System.Windows.Forms.PictureBox
        Me.CustomerTab = New TD.SandDock.TabbedDocument
        Me.CustomersPanel = New System.Windows.Forms.Panel
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.DSCustom = New LorriLix.DSCustom
        Me.CustomMainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomMainTableAdapter = New LorriLix.DSCustomTableAdapters.CustomMainTableAdapter
        Me.CustomDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomDetailTableAdapter = New LorriLix.DSCustomTableAdapters.CustomDetailTableAdapter
        Dim DockContainer1 As TD.SandDock.DockContainer = New TD.SandDock.DockContainer
        Dim DocumentContainer1 As TD.SandDock.DocumentContainer = New TD.SandDock.DocumentContainer
        DockContainer1.SuspendLayout()
        Me.DockableWindow1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        DocumentContainer1.SuspendLayout()
        Me.CallTab.SuspendLayout()
        Me.CallCustom_frame.SuspendLayout()
        CType(Me.Mover, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomMid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MidRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomerTab.SuspendLayout()
        CType(Me.DSCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomMainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DockContainer1
        '
        DockContainer1.Controls.Add(Me.DockableWindow1)
        DockContainer1.Dock = System.Windows.Forms.DockStyle.Left
        DockContainer1.LayoutSystem = New TD.SandDock.SplitLayoutSystem(250, 400, System.Windows.Forms.Orientation.Horizontal, New TD.SandDock.LayoutSystemBase() {New TD.SandDock.ControlLayoutSystem(160, 694, New TD.SandDock.DockControl() {Me.DockableWindow1}, Me.DockableWindow1)})
        DockContainer1.Location = New System.Drawing.Point(0, 0)
        DockContainer1.Manager = Me.SandDockManager1
        DockContainer1.Name = "DockContainer1"
        DockContainer1.Size = New System.Drawing.Size(164, 694)
        DockContainer1.TabIndex = 11
        '
        'DockableWindow1
        '
        Me.DockableWindow1.BackColor = System.Drawing.Color.White
        Me.DockableWindow1.Controls.Add(Me.GroupBox1)
        Me.DockableWindow1.Guid = New System.Guid("63c2c1e4-6eb3-4674-8eb7-9cc5ff907198")
        Me.DockableWindow1.Location = New System.Drawing.Point(0, 18)
        Me.DockableWindow1.Name = "DockableWindow1"
        Me.DockableWindow1.Size = New System.Drawing.Size(160, 652)
        Me.DockableWindow1.TabIndex = 0
        Me.DockableWindow1.Text = "Tool Box"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(150, 648)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Designer:"
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.cmdDelete)
        Me.GroupBox9.Controls.Add(Me.cmdCancel)
        Me.GroupBox9.Controls.Add(Me.cmdSave)
        Me.GroupBox9.Location = New System.Drawing.Point(9, 511)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(131, 121)
        Me.GroupBox9.TabIndex = 11
        Me.GroupBox9.TabStop = False
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Location = New System.Drawing.Point(8, 51)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(112, 29)
        Me.cmdDelete.TabIndex = 3
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Location = New System.Drawing.Point(8, 86)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(112, 29)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Location = New System.Drawing.Point(8, 16)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(112, 29)
        Me.cmdSave.TabIndex = 0
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.AddCombo_cmd)
        Me.GroupBox7.Controls.Add(Me.AddTextbox_cmd)
        Me.GroupBox7.Controls.Add(Me.Addlabel_cmd)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(133, 156)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Add Control:"
        '
        'AddCombo_cmd
        '
        Me.AddCombo_cmd.BackColor = System.Drawing.SystemColors.Control
        Me.AddCombo_cmd.Location = New System.Drawing.Point(8, 103)
        Me.AddCombo_cmd.Name = "AddCombo_cmd"
        Me.AddCombo_cmd.Size = New System.Drawing.Size(117, 36)
        Me.AddCombo_cmd.TabIndex = 2
        Me.AddCombo_cmd.Text = "Add Combo box"
        Me.AddCombo_cmd.UseVisualStyleBackColor = False
        '
        'AddTextbox_cmd
        '
        Me.AddTextbox_cmd.BackColor = System.Drawing.SystemColors.Control
        Me.AddTextbox_cmd.Location = New System.Drawing.Point(8, 61)
        Me.AddTextbox_cmd.Name = "AddTextbox_cmd"
        Me.AddTextbox_cmd.Size = New System.Drawing.Size(117, 36)
        Me.AddTextbox_cmd.TabIndex = 1
        Me.AddTextbox_cmd.Text = "Add Textbox"
        Me.AddTextbox_cmd.UseVisualStyleBackColor = False
        '
        'Addlabel_cmd
        '
        Me.Addlabel_cmd.BackColor = System.Drawing.SystemColors.Control
        Me.Addlabel_cmd.Location = New System.Drawing.Point(8, 19)
        Me.Addlabel_cmd.Name = "Addlabel_cmd"
        Me.Addlabel_cmd.Size = New System.Drawing.Size(117, 36)
        Me.Addlabel_cmd.TabIndex = 0
        Me.Addlabel_cmd.Text = "Add Label"
        Me.Addlabel_cmd.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Controls.Add(Me.txtCombo)
        Me.GroupBox8.Controls.Add(Me.cmdRemoveItem)
        Me.GroupBox8.Controls.Add(Me.cmdAddItem)
        Me.GroupBox8.Controls.Add(Me.Combo_lst)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.y_txt)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.Allign_cmb)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.x_txt)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.Length_txt)
        Me.GroupBox8.Controls.Add(Me.Label12)
        Me.GroupBox8.Controls.Add(Me.Text_txt)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 181)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(133, 340)
        Me.GroupBox8.TabIndex = 10
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Properties:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 192)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "ComboBox Properties:"
        '
        'txtCombo
        '
        Me.txtCombo.Location = New System.Drawing.Point(12, 278)
        Me.txtCombo.Name = "txtCombo"
        Me.txtCombo.Size = New System.Drawing.Size(111, 20)
        Me.txtCombo.TabIndex = 15
        '
        'cmdRemoveItem
        '
        Me.cmdRemoveItem.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRemoveItem.Location = New System.Drawing.Point(70, 304)
        Me.cmdRemoveItem.Name = "cmdRemoveItem"
        Me.cmdRemoveItem.Size = New System.Drawing.Size(56, 20)
        Me.cmdRemoveItem.TabIndex = 14
        Me.cmdRemoveItem.Text = "Remove"
        Me.cmdRemoveItem.UseVisualStyleBackColor = False
        '
        'cmdAddItem
        '
        Me.cmdAddItem.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAddItem.Location = New System.Drawing.Point(11, 304)
        Me.cmdAddItem.Name = "cmdAddItem"
        Me.cmdAddItem.Size = New System.Drawing.Size(56, 20)
        Me.cmdAddItem.TabIndex = 13
        Me.cmdAddItem.Text = "Add"
        Me.cmdAddItem.UseVisualStyleBackColor = False
        '
        'Combo_lst
        '
        Me.Combo_lst.FormattingEnabled = True
        Me.Combo_lst.Location = New System.Drawing.Point(12, 216)
        Me.Combo_lst.Name = "Combo_lst"
        Me.Combo_lst.Size = New System.Drawing.Size(112, 56)
        Me.Combo_lst.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(75, 157)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 14)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Y"
        '
        'y_txt
        '
        Me.y_txt.Enabled = False
        Me.y_txt.Location = New System.Drawing.Point(94, 154)
        Me.y_txt.Name = "y_txt"
        Me.y_txt.Size = New System.Drawing.Size(31, 20)
        Me.y_txt.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(19, 157)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 14)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "X"
        '
        'Allign_cmb
        '
        Me.Allign_cmb.FormattingEnabled = True
        Me.Allign_cmb.Items.AddRange(New Object() {"Left", "Right", "Centre"})
        Me.Allign_cmb.Location = New System.Drawing.Point(11, 114)
        Me.Allign_cmb.Name = "Allign_cmb"
        Me.Allign_cmb.Size = New System.Drawing.Size(112, 21)
        Me.Allign_cmb.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 98)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 13)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Allignment:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(14, 138)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Position:"
        '
        'x_txt
        '
        Me.x_txt.Enabled = False
        Me.x_txt.Location = New System.Drawing.Point(38, 154)
        Me.x_txt.Name = "x_txt"
        Me.x_txt.Size = New System.Drawing.Size(31, 20)
        Me.x_txt.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(11, 57)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Max Length:"
        '
        'Length_txt
        '
        Me.Length_txt.Location = New System.Drawing.Point(8, 73)
        Me.Length_txt.Name = "Length_txt"
        Me.Length_txt.Size = New System.Drawing.Size(116, 20)
        Me.Length_txt.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(11, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Text:"
        '
        'Text_txt
        '
        Me.Text_txt.Location = New System.Drawing.Point(8, 33)
        Me.Text_txt.Name = "Text_txt"
        Me.Text_txt.Size = New System.Drawing.Size(116, 20)
        Me.Text_txt.TabIndex = 0
        '
        'SandDockManager1
        '
        Me.SandDockManager1.DockSystemContainer = Me
        Me.SandDockManager1.OwnerForm = Me
        '
        'DocumentContainer1
        '
        DocumentContainer1.Controls.Add(Me.CallTab)
        DocumentContainer1.Controls.Add(Me.CustomerTab)
        DocumentContainer1.LayoutSystem = New TD.SandDock.SplitLayoutSystem(250, 400, System.Windows.Forms.Orientation.Horizontal, New TD.SandDock.LayoutSystemBase() {New TD.SandDock.DocumentLayoutSystem(624, 692, New TD.SandDock.DockControl() {Me.CallTab, Me.CustomerTab}, Me.CallTab)})
        DocumentContainer1.Location = New System.Drawing.Point(164, 0)
        DocumentContainer1.Manager = Me.SandDockManager1
        DocumentContainer1.Name = "DocumentContainer1"
        DocumentContainer1.Size = New System.Drawing.Size(626, 694)
        DocumentContainer1.TabIndex = 12
        '
        'CallTab
        '
        Me.CallTab.Controls.Add(Me.CallCustom_frame)
        Me.CallTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.CallTab.Guid = New System.Guid("274ce48b-1e50-4653-92ac-8f598679ee9c")
        Me.CallTab.Location = New System.Drawing.Point(1, 21)
        Me.CallTab.Name = "CallTab"
        Me.CallTab.Size = New System.Drawing.Size(624, 672)
        Me.CallTab.TabIndex = 0
        Me.CallTab.Text = "Customise Call"
        '
        'CallCustom_frame
        '
        Me.CallCustom_frame.BackColor = System.Drawing.Color.White
        Me.CallCustom_frame.Controls.Add(Me.Mover)
        Me.CallCustom_frame.Controls.Add(Me.BottomRight)
        Me.CallCustom_frame.Controls.Add(Me.BottomMid)
        Me.CallCustom_frame.Controls.Add(Me.MidRight)
        Me.CallCustom_frame.Cursor = System.Windows.Forms.Cursors.Default
        Me.CallCustom_frame.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CallCustom_frame.Location = New System.Drawing.Point(0, 0)
        Me.CallCustom_frame.Name = "CallCustom_frame"
        Me.CallCustom_frame.Size = New System.Drawing.Size(624, 672)
        Me.CallCustom_frame.TabIndex = 8
        Me.CallCustom_frame.TabStop = False
        Me.CallCustom_frame.Text = "Call Custom Form:"
        '
        'Mover
        '
        Me.Mover.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Mover.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Mover.Location = New System.Drawing.Point(67, 19)
        Me.Mover.Name = "Mover"
        Me.Mover.Size = New System.Drawing.Size(10, 10)
        Me.Mover.TabIndex = 32
        Me.Mover.TabStop = False
        Me.Mover.Visible = False
        '
        'BottomRight
        '
        Me.BottomRight.BackColor = System.Drawing.Color.White
        Me.BottomRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BottomRight.Location = New System.Drawing.Point(98, 63)
        Me.BottomRight.Name = "BottomRight"
        Me.BottomRight.Size = New System.Drawing.Size(6, 6)
        Me.BottomRight.TabIndex = 31
        Me.BottomRight.TabStop = False
        Me.BottomRight.Visible = False
        '
        'BottomMid
        '
        Me.BottomMid.BackColor = System.Drawing.Color.White
        Me.BottomMid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BottomMid.Location = New System.Drawing.Point(81, 63)
        Me.BottomMid.Name = "BottomMid"
        Me.BottomMid.Size = New System.Drawing.Size(6, 6)
        Me.BottomMid.TabIndex = 30
        Me.BottomMid.TabStop = False
        Me.BottomMid.Visible = False
        '
        'MidRight
        '
        Me.MidRight.BackColor = System.Drawing.Color.White
        Me.MidRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MidRight.Location = New System.Drawing.Point(98, 49)
        Me.MidRight.Name = "MidRight"
        Me.MidRight.Size = New System.Drawing.Size(6, 6)
        Me.MidRight.TabIndex = 28
        Me.MidRight.TabStop = False
        Me.MidRight.Visible = False
        '
        'CustomerTab
        '
        Me.CustomerTab.Controls.Add(Me.CustomersPanel)
        Me.CustomerTab.FloatingSize = New System.Drawing.Size(550, 400)
        Me.CustomerTab.Guid = New System.Guid("11763e6a-bd3b-4142-b314-ad318f366454")
        Me.CustomerTab.Location = New System.Drawing.Point(1, 21)
        Me.CustomerTab.Name = "CustomerTab"
        Me.CustomerTab.Size = New System.Drawing.Size(624, 672)
        Me.CustomerTab.TabIndex = 1
        Me.CustomerTab.Text = "Customise Customer"
        '
        'CustomersPanel
        '
        Me.CustomersPanel.BackColor = System.Drawing.Color.White
        Me.CustomersPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CustomersPanel.Location = New System.Drawing.Point(0, 0)
        Me.CustomersPanel.Name = "CustomersPanel"
        Me.CustomersPanel.Size = New System.Drawing.Size(624, 672)
        Me.CustomersPanel.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 694)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(790, 22)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'DSCustom
        '
        Me.DSCustom.DataSetName = "DSCustom"
        Me.DSCustom.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomMainBindingSource
        '
        Me.CustomMainBindingSource.DataMember = "CustomMain"
        Me.CustomMainBindingSource.DataSource = Me.DSCustom
        '
        'CustomMainTableAdapter
        '
        Me.CustomMainTableAdapter.ClearBeforeFill = True
        '
        'CustomDetailBindingSource
        '
        Me.CustomDetailBindingSource.DataMember = "CustomDetail"
        Me.CustomDetailBindingSource.DataSource = Me.DSCustom
        '
        'CustomDetailTableAdapter
        '
        Me.CustomDetailTableAdapter.ClearBeforeFill = True
        '
        'frmCustomForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(790, 716)
        Me.Controls.Add(DocumentContainer1)
        Me.Controls.Add(DockContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "frmCustomForm"
        Me.Text = "Custom Form Setup"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        DockContainer1.ResumeLayout(False)
        Me.DockableWindow1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        DocumentContainer1.ResumeLayout(False)
        Me.CallTab.ResumeLayout(False)
        Me.CallCustom_frame.ResumeLayout(False)
        CType(Me.Mover, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomMid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MidRight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomerTab.ResumeLayout(False)
        CType(Me.DSCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomMainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SandDockManager1 As TD.SandDock.SandDockManager
    Friend WithEvents DockableWindow1 As TD.SandDock.DockableWindow
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents AddCombo_cmd As System.Windows.Forms.Button
    Friend WithEvents AddTextbox_cmd As System.Windows.Forms.Button
    Friend WithEvents Addlabel_cmd As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents y_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Allign_cmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents x_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Length_txt As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Text_txt As System.Windows.Forms.TextBox
    Friend WithEvents CallTab As TD.SandDock.TabbedDocument
    Friend WithEvents CustomerTab As TD.SandDock.TabbedDocument
    Friend WithEvents CustomersPanel As System.Windows.Forms.Panel
    Friend WithEvents CallCustom_frame As System.Windows.Forms.GroupBox
    Friend WithEvents Mover As System.Windows.Forms.PictureBox
    Friend WithEvents BottomRight As System.Windows.Forms.PictureBox
    Friend WithEvents BottomMid As System.Windows.Forms.PictureBox
    Friend WithEvents MidRight As System.Windows.Forms.PictureBox
    Friend WithEvents cmdRemoveItem As System.Windows.Forms.Button
    Friend WithEvents cmdAddItem As System.Windows.Forms.Button
    Friend WithEvents Combo_lst As System.Windows.Forms.ListBox
    Friend WithEvents txtCombo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents DSCustom As LorriLix.DSCustom
    Friend WithEvents CustomMainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomMainTableAdapter As LorriLix.DSCustomTableAdapters.CustomMainTableAdapter
    Friend WithEvents CustomDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomDetailTableAdapter As LorriLix.DSCustomTableAdapters.CustomDetailTableAdapter
End Class
