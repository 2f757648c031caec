' Replacement for the TD.SandDock docking library, written for this project: the dockable and
' tabbed documents (DockControl, TabbedDocument, UserTabbedDocument, DockableWindow) and the
' Closing event's arguments, with only the members the program uses.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.TD.SandDock

    Public Class DockControlClosingEventArgs
        Inherits CancelEventArgs
    End Class

    Public Delegate Sub DockControlClosingEventHandler(ByVal sender As Object, ByVal e As DockControlClosingEventArgs)

    ''' <summary>
    ''' A control shown as one tab of a DockContainer. It adds nothing to its own Controls.
    ''' </summary>
    Public Class DockControl
        Inherits UserControl

        Private mGuid As System.Guid = System.Guid.NewGuid()
        Private mTabText As String = ""
        Private mTabImage As Image
        Private mManager As SandDockManager
        Private mLoaded As Boolean
        ' The container whose tab strip shows this control, set while it is one of its children.
        Friend Host As DockContainer

        Public Event Closing As DockControlClosingEventHandler

        Public Property AllowClose As Boolean = True
        Public Property AllowCollapse As Boolean = True
        Public Property AllowDockCenter As Boolean = True
        Public Property AllowKeyboardFocus As Boolean
        Public Property FloatingSize As Size

        ''' <summary>Identifies the control for FindControl: a fresh one per instance unless set.</summary>
        Public Property Guid As System.Guid
            Get
                Return mGuid
            End Get
            Set(ByVal value As System.Guid)
                mGuid = value
            End Set
        End Property

        ''' <summary>The caption of the tab; Text is shown while it is empty.</summary>
        Public Property TabText As String
            Get
                Return mTabText
            End Get
            Set(ByVal value As String)
                mTabText = If(value, "")
                If Host IsNot Nothing Then Host.RefreshTabs()
            End Set
        End Property

        Public Property TabImage As Image
            Get
                Return mTabImage
            End Get
            Set(ByVal value As Image)
                mTabImage = value
                If Host IsNot Nothing Then Host.RefreshTabs()
            End Set
        End Property

        ''' <summary>The manager Open adds this control to; else that of its container.</summary>
        Public Property Manager As SandDockManager
            Get
                If mManager Is Nothing AndAlso Host IsNot Nothing Then Return Host.Manager
                Return mManager
            End Get
            Set(ByVal value As SandDockManager)
                mManager = value
            End Set
        End Property

        Friend ReadOnly Property Caption As String
            Get
                Return If(mTabText = "", Text, mTabText)
            End Get
        End Property

        ''' <summary>
        ''' Adds the control as a tab of its manager's document area and selects it. Load has run
        ''' when this returns, even while the owner form is not shown yet.
        ''' </summary>
        Public Sub Open()
            If Host Is Nothing Then
                If Manager Is Nothing Then Throw New InvalidOperationException("Open needs a Manager.")
                Manager.DocumentArea().Controls.Add(Me)
            End If
            Activate()
            If Not mLoaded Then CreateControl()
            If Not mLoaded Then OnLoad(EventArgs.Empty)
        End Sub

        ''' <summary>Raises Closing; unless it is cancelled, removes the tab and disposes the control.</summary>
        Public Sub Close()
            Dim e As New DockControlClosingEventArgs()
            RaiseEvent Closing(Me, e)
            If e.Cancel Then Return
            Dim h As DockContainer = Host
            If h IsNot Nothing Then h.Controls.Remove(Me)
            ' Disposed at once, as SandDock does, so a closed tab's timers stop before anything else runs.
            Dispose()
        End Sub

        ''' <summary>Selects this tab in its container and shows it.</summary>
        Public Sub Activate()
            If Host IsNot Nothing Then Host.SelectTab(Me)
        End Sub

        ' Load is raised once, whether by Open or by the first showing.
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            If mLoaded Then Return
            mLoaded = True
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If Host IsNot Nothing Then Host.RefreshTabs()
        End Sub
    End Class

    Public Class TabbedDocument
        Inherits DockControl
    End Class

    Public Class UserTabbedDocument
        Inherits TabbedDocument
    End Class

    Public Class DockableWindow
        Inherits DockControl
    End Class

End Namespace
