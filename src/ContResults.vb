''' <summary>
''' Fills a form with two docked windows, one for calls and one for customers. Each window is built
''' when the form loads, using the data sets that were stored by the constructor.
''' </summary>
Public Class ContResults
    Private mvarCalls As DSCalls
    Private mvarCustomers As DSCustomers

    Public Sub New(ByRef calls As DSCalls, ByVal customers As DSCustomers, ByVal IsCust As Integer, ByVal Field As String, ByVal Method As String, ByVal Search As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        mvarCalls = calls
        ' These fields are read only in the Load handler.
        mvarCustomers = customers
    End Sub

    Private Sub ContResults_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CallsControl As New ContCalls(mvarCalls)
        Dim CustomersControl As New ContCustomers(mvarCustomers)

        ' Each docked window gets its own SandDock manager, and each manager gets its own
        ' renderer.
        SandDockManager1.Renderer = New TD.SandDock.Rendering.Office2003Renderer()
        SandDockManager2.Renderer = New TD.SandDock.Rendering.Office2003Renderer()


        ' This flag is a shared ToolStripManager setting, so it affects tool strips across the
        ' whole application.
        System.Windows.Forms.ToolStripManager.VisualStylesEnabled = True

        With CallsControl
            .Manager = Me.SandDockManager1
            .Text = "Calls"
            .BackColor = Color.FromArgb(138, 168, 228)
            .Open()
        End With
        With CustomersControl
            .Manager = Me.SandDockManager2
            .Text = "Customers"
            .BackColor = Color.FromArgb(180, 158, 222)
            .Open()
        End With
        ' The designer's two tabbed documents are closed after the new docked windows have been
        ' opened.
        Me.TabbedDocument1.Close()
        Me.TabbedDocument2.Close()
    End Sub
End Class
