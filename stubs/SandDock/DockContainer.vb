' Replacement for the TD.SandDock docking library, written for this project: the containers that
' show their DockControls as tabs (DockContainer, DocumentContainer), with only the members the
' program uses.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.TD.SandDock

    ''' <summary>
    ''' Shows its DockControl children as tabs: a strip of captions at the top and the selected
    ''' control filling the rest. Other children (a button panel) keep their own Dock beside them.
    ''' </summary>
    Public Class DockContainer
        Inherits Control

        Private mManager As SandDockManager
        Private mLayout As SplitLayoutSystem
        Private ReadOnly mStrip As TabStrip
        ' The tabs in strip order, and the one shown.
        Friend ReadOnly Tabs As New List(Of DockControl)
        Friend Selected As DockControl

        Public Sub New()
            mStrip = New TabStrip(Me)
            Controls.Add(mStrip)
        End Sub

        Public Property Manager As SandDockManager
            Get
                Return mManager
            End Get
            Set(ByVal value As SandDockManager)
                If mManager IsNot Nothing Then mManager.Containers.Remove(Me)
                mManager = value
                If value IsNot Nothing AndAlso Not value.Containers.Contains(Me) Then value.Containers.Add(Me)
            End Set
        End Property

        ''' <summary>The designer's layout: the tabs it lists come first, in its order, its selected one shown.</summary>
        Public Property LayoutSystem As SplitLayoutSystem
            Get
                Return mLayout
            End Get
            Set(ByVal value As SplitLayoutSystem)
                mLayout = value
                If value Is Nothing Then Return
                Dim listed As New List(Of DockControl)
                Dim sel As DockControl = Nothing
                value.Collect(listed, sel)
                For Each d As DockControl In listed
                    If d.Parent IsNot Me Then Controls.Add(d)
                    Tabs.Remove(d)
                Next
                Tabs.InsertRange(0, listed)
                If sel Is Nothing AndAlso listed.Count > 0 Then sel = listed(0)
                If sel IsNot Nothing Then SelectTab(sel)
                RefreshTabs()
            End Set
        End Property

        ' Tabs fill the space left by the strip and by the other children: the docking engine lays
        ' out the last child first, so tabs go to the front of the z-order and the strip after them.
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim d As DockControl = TryCast(e.Control, DockControl)
            If d Is Nothing Then Return
            d.Host = Me
            d.Dock = DockStyle.Fill
            If Not Tabs.Contains(d) Then Tabs.Add(d)
            Controls.SetChildIndex(d, 0)
            If Selected Is Nothing Then SelectTab(d) Else d.Visible = False
            RefreshTabs()
        End Sub

        Protected Overrides Sub OnControlRemoved(ByVal e As ControlEventArgs)
            MyBase.OnControlRemoved(e)
            Dim d As DockControl = TryCast(e.Control, DockControl)
            If d Is Nothing Then Return
            Dim i As Integer = Tabs.IndexOf(d)
            Tabs.Remove(d)
            d.Host = Nothing
            If d Is Selected AndAlso Not Disposing Then
                Selected = Nothing
                If Tabs.Count > 0 Then SelectTab(Tabs(Math.Min(i, Tabs.Count - 1))) Else ActiveChanged()
            End If
            RefreshTabs()
        End Sub

        Friend Sub SelectTab(ByVal d As DockControl)
            Dim changed As Boolean = d IsNot Selected
            Selected = d
            d.Visible = True
            For Each t As DockControl In Tabs
                If t IsNot d Then t.Visible = False
            Next
            RefreshTabs()
            If changed Then ActiveChanged()
        End Sub

        Private Sub ActiveChanged()
            If mManager IsNot Nothing Then mManager.OnActiveChanged(Me)
        End Sub

        Friend Sub RefreshTabs()
            mStrip.Invalidate()
        End Sub

        ''' <summary>The captions: a click selects a tab, or closes it on its cross.</summary>
        Private Class TabStrip
            Inherits Control

            Private ReadOnly mOwner As DockContainer

            Public Sub New(ByVal owner As DockContainer)
                mOwner = owner
                Dock = DockStyle.Top
                Height = 22
                TabStop = False
                DoubleBuffered = True
            End Sub

            ' Each tab's rectangle, left to right.
            Private Function TabRects() As List(Of KeyValuePair(Of DockControl, Rectangle))
                Dim list As New List(Of KeyValuePair(Of DockControl, Rectangle))
                Dim x As Integer = 2
                For Each d As DockControl In mOwner.Tabs
                    Dim w As Integer = 12 + TextRenderer.MeasureText(d.Caption, Font).Width
                    If d.TabImage IsNot Nothing Then w += 18
                    If d.AllowClose Then w += 16
                    list.Add(New KeyValuePair(Of DockControl, Rectangle)(d, New Rectangle(x, 1, w, Height - 1)))
                    x += w + 1
                Next
                Return list
            End Function

            Private Shared Function CloseBox(ByVal r As Rectangle) As Rectangle
                Return New Rectangle(r.Right - 15, r.Y + (r.Height - 9) \ 2, 9, 9)
            End Function

            Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
                Dim g As Graphics = e.Graphics
                g.Clear(SystemColors.Control)
                For Each kv In TabRects()
                    Dim d As DockControl = kv.Key, r As Rectangle = kv.Value
                    ' The selected tab stands taller than the others.
                    If d IsNot mOwner.Selected Then r = New Rectangle(r.X, r.Y + 2, r.Width, r.Height - 2)
                    Using b As New SolidBrush(If(d Is mOwner.Selected, d.BackColor, SystemColors.ControlLight))
                        g.FillRectangle(b, r)
                    End Using
                    g.DrawRectangle(SystemPens.ControlDark, r.X, r.Y, r.Width, r.Height)
                    Dim x As Integer = r.X + 6
                    If d.TabImage IsNot Nothing Then
                        g.DrawImage(d.TabImage, x, r.Y + (r.Height - 16) \ 2, 16, 16)
                        x += 18
                    End If
                    TextRenderer.DrawText(g, d.Caption, Font, New Rectangle(x, r.Y, r.Right - x, r.Height), SystemColors.ControlText,
                                          TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.NoPrefix)
                    If d.AllowClose Then
                        Dim c As Rectangle = CloseBox(r)
                        g.DrawLine(SystemPens.ControlText, c.Left, c.Top, c.Right, c.Bottom)
                        g.DrawLine(SystemPens.ControlText, c.Left, c.Bottom, c.Right, c.Top)
                    End If
                Next
                g.DrawLine(SystemPens.ControlDark, 0, Height - 1, Width, Height - 1)
            End Sub

            Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
                MyBase.OnMouseDown(e)
                If e.Button <> MouseButtons.Left Then Return
                For Each kv In TabRects()
                    If kv.Value.Contains(e.Location) Then
                        If kv.Key.AllowClose AndAlso CloseBox(kv.Value).Contains(e.Location) Then kv.Key.Close() Else kv.Key.Activate()
                        Return
                    End If
                Next
            End Sub
        End Class
    End Class

    ''' <summary>The document area of a manager: fills its parent unless told otherwise.</summary>
    Public Class DocumentContainer
        Inherits DockContainer

        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

End Namespace
