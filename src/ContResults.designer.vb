<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ContResults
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
        Me.SandDockManager1 = New TD.SandDock.SandDockManager
        Me.SandDockManager2 = New TD.SandDock.SandDockManager
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TabbedDocument2 = New TD.SandDock.TabbedDocument
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TabbedDocument1 = New TD.SandDock.TabbedDocument
        Dim DocumentContainer2 As TD.SandDock.DocumentContainer
        DocumentContainer2 = New TD.SandDock.DocumentContainer
        Dim DocumentContainer1 As TD.SandDock.DocumentContainer
        DocumentContainer1 = New TD.SandDock.DocumentContainer
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        DocumentContainer2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        DocumentContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SandDockManager1
        '
        Me.SandDockManager1.DockSystemContainer = Me.Panel2
        Me.SandDockManager1.OwnerForm = Nothing
        '
        'SandDockManager2
        '
        Me.SandDockManager2.DockSystemContainer = Me.Panel1
        Me.SandDockManager2.OwnerForm = Nothing
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(926, 604)
        Me.Panel3.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(DocumentContainer2)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(920, 293)
        Me.Panel1.TabIndex = 2
        '
        'DocumentContainer2
        '
        DocumentContainer2.Controls.Add(Me.TabbedDocument2)
        DocumentContainer2.LayoutSystem = New TD.SandDock.SplitLayoutSystem(250, 400, System.Windows.Forms.Orientation.Horizontal, New TD.SandDock.LayoutSystemBase() {New TD.SandDock.DocumentLayoutSystem(918, 291, New TD.SandDock.DockControl() {Me.TabbedDocument2}, Me.TabbedDocument2)})
        DocumentContainer2.Location = New System.Drawing.Point(0, 0)
        DocumentContainer2.Manager = Me.SandDockManager2
        DocumentContainer2.Name = "DocumentContainer2"
        DocumentContainer2.Size = New System.Drawing.Size(920, 293)
        DocumentContainer2.TabIndex = 3
        '
        'TabbedDocument2
        '
        Me.TabbedDocument2.FloatingSize = New System.Drawing.Size(550, 400)
        Me.TabbedDocument2.Guid = New System.Guid("c32d26c1-aa3a-420b-bfc1-a303db5fca09")
        Me.TabbedDocument2.Location = New System.Drawing.Point(1, 21)
        Me.TabbedDocument2.Name = "TabbedDocument2"
        Me.TabbedDocument2.Size = New System.Drawing.Size(918, 271)
        Me.TabbedDocument2.TabIndex = 0
        Me.TabbedDocument2.Text = "TabbedDocument2"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(DocumentContainer1)
        Me.Panel2.Location = New System.Drawing.Point(4, 302)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(918, 299)
        Me.Panel2.TabIndex = 3
        '
        'DocumentContainer1
        '
        DocumentContainer1.Controls.Add(Me.TabbedDocument1)
        DocumentContainer1.LayoutSystem = New TD.SandDock.SplitLayoutSystem(250, 400, System.Windows.Forms.Orientation.Horizontal, New TD.SandDock.LayoutSystemBase() {New TD.SandDock.DocumentLayoutSystem(916, 297, New TD.SandDock.DockControl() {Me.TabbedDocument1}, Me.TabbedDocument1)})
        DocumentContainer1.Location = New System.Drawing.Point(0, 0)
        DocumentContainer1.Manager = Me.SandDockManager1
        DocumentContainer1.Name = "DocumentContainer1"
        DocumentContainer1.Size = New System.Drawing.Size(918, 299)
        DocumentContainer1.TabIndex = 0
        '
        'TabbedDocument1
        '
        Me.TabbedDocument1.FloatingSize = New System.Drawing.Size(550, 400)
        Me.TabbedDocument1.Guid = New System.Guid("bb9e94f1-6f12-4d55-aefc-c7bb64459794")
        Me.TabbedDocument1.Location = New System.Drawing.Point(1, 21)
        Me.TabbedDocument1.Name = "TabbedDocument1"
        Me.TabbedDocument1.Size = New System.Drawing.Size(916, 277)
        Me.TabbedDocument1.TabIndex = 0
        Me.TabbedDocument1.Text = "TabbedDocument1"
        '
        'ContResults
        '
        Me.Controls.Add(Me.Panel3)
        Me.Name = "ContResults"
        Me.Size = New System.Drawing.Size(926, 604)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        DocumentContainer2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        DocumentContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SandDockManager1 As TD.SandDock.SandDockManager
    Friend WithEvents SandDockManager2 As TD.SandDock.SandDockManager
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabbedDocument1 As TD.SandDock.TabbedDocument
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabbedDocument2 As TD.SandDock.TabbedDocument
    Friend WithEvents Panel3 As System.Windows.Forms.Panel

End Class
