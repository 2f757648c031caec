' Replacement for the TD.SandDock docking library, written for this project: the manager that
' keeps a form's (or a document's) containers and their tabs, with only the members the program
' uses. Each manager is independent of the others.
Imports System.Windows.Forms

Namespace Global.TD.SandDock

    Public Class SandDockManager

        ' This manager's containers, in the order they were given it.
        Friend ReadOnly Containers As New List(Of DockContainer)
        Private mLastContainer As DockContainer

        Public Event ActiveTabbedDocumentChanged As EventHandler

        ''' <summary>Where the manager puts its document area when it has none.</summary>
        Public Property DockSystemContainer As Control
        Public Property OwnerForm As Form
        Public Property Renderer As Rendering.RendererBase
        Public Property AllowDockContainerResize As Boolean = True
        Public Property MaximumDockContainerSize As Integer

        ''' <summary>A snapshot of the tabbed documents of this manager's document containers.</summary>
        Public ReadOnly Property Documents As DockControl()
            Get
                Dim list As New List(Of DockControl)
                For Each c As DockContainer In Containers
                    If TypeOf c Is DocumentContainer Then list.AddRange(c.Tabs)
                Next
                Return list.ToArray()
            End Get
        End Property

        ''' <summary>The selected tab of the document container last switched, or Nothing.</summary>
        Public ReadOnly Property ActiveTabbedDocument As DockControl
            Get
                If mLastContainer IsNot Nothing AndAlso Containers.Contains(mLastContainer) Then Return mLastContainer.Selected
                For Each c As DockContainer In Containers
                    If TypeOf c Is DocumentContainer Then Return c.Selected
                Next
                Return Nothing
            End Get
        End Property

        Public Function FindControl(ByVal guid As Guid) As DockControl
            For Each c As DockContainer In Containers
                For Each d As DockControl In c.Tabs
                    If d.Guid = guid Then Return d
                Next
            Next
            Return Nothing
        End Function

        ''' <summary>One line per tab in strip order: its Guid, starred when selected.</summary>
        Public Function GetLayout() As String
            Dim sb As New System.Text.StringBuilder()
            For Each c As DockContainer In Containers
                For Each d As DockControl In c.Tabs
                    sb.AppendLine(If(d Is c.Selected, "*", "") & d.Guid.ToString())
                Next
            Next
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' Puts the tabs GetLayout named back in its order and selects the starred ones. Lines that
        ''' name no open tab, and text from elsewhere, are passed over.
        ''' </summary>
        Public Sub SetLayout(ByVal layout As String)
            If String.IsNullOrEmpty(layout) Then Return
            For Each line As String In layout.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
                Dim g As Guid
                If Not Guid.TryParse(line.TrimStart("*"c), g) Then Continue For
                Dim d As DockControl = FindControl(g)
                If d Is Nothing OrElse d.Host Is Nothing Then Continue For
                d.Host.Tabs.Remove(d)
                d.Host.Tabs.Add(d)
                d.Host.RefreshTabs()
                If line.StartsWith("*") Then d.Activate()
            Next
        End Sub

        ''' <summary>The first document container, made to fill DockSystemContainer if there is none.</summary>
        Friend Function DocumentArea() As DocumentContainer
            For Each c As DockContainer In Containers
                If TypeOf c Is DocumentContainer AndAlso Not c.IsDisposed Then Return c
            Next
            If DockSystemContainer Is Nothing Then Throw New InvalidOperationException("The manager has no DockSystemContainer.")
            Dim area As New DocumentContainer()
            area.Manager = Me
            DockSystemContainer.Controls.Add(area)
            ' At the front it is laid out last, in the space the menu, tool and status strips leave.
            area.BringToFront()
            Return area
        End Function

        Friend Sub OnActiveChanged(ByVal c As DockContainer)
            If Not TypeOf c Is DocumentContainer Then Return
            mLastContainer = c
            RaiseEvent ActiveTabbedDocumentChanged(Me, EventArgs.Empty)
        End Sub

    End Class

End Namespace
