' Replacement for the TD.SandDock docking library, written for this project: the layout systems
' the designer files give a container, naming the controls it shows as tabs and the one selected.
Imports System.Windows.Forms

Namespace Global.TD.SandDock

    Public MustInherit Class LayoutSystemBase
        ' Adds the controls this layout lists, in order, and its selected one if none is yet.
        Friend MustOverride Sub Collect(ByVal list As List(Of DockControl), ByRef selected As DockControl)
    End Class

    ''' <summary>Holds child layouts; their tabs are shown one after another.</summary>
    Public Class SplitLayoutSystem
        Inherits LayoutSystemBase

        Private ReadOnly mChildren As LayoutSystemBase()

        Public Sub New(ByVal splitX As Integer, ByVal splitY As Integer, ByVal orientation As Orientation, ByVal layoutSystems As LayoutSystemBase())
            mChildren = layoutSystems
        End Sub

        Friend Overrides Sub Collect(ByVal list As List(Of DockControl), ByRef selected As DockControl)
            For Each child As LayoutSystemBase In mChildren
                child.Collect(list, selected)
            Next
        End Sub
    End Class

    ''' <summary>A group of tabs with the one selected.</summary>
    Public Class ControlLayoutSystem
        Inherits LayoutSystemBase

        Private ReadOnly mControls As DockControl()
        Private ReadOnly mSelected As DockControl

        Public Sub New(ByVal width As Integer, ByVal height As Integer, ByVal controls As DockControl(), ByVal selectedControl As DockControl)
            mControls = controls
            mSelected = selectedControl
        End Sub

        Friend Overrides Sub Collect(ByVal list As List(Of DockControl), ByRef selected As DockControl)
            list.AddRange(mControls)
            If selected Is Nothing Then selected = mSelected
        End Sub
    End Class

    Public Class DocumentLayoutSystem
        Inherits ControlLayoutSystem

        Public Sub New(ByVal width As Integer, ByVal height As Integer, ByVal controls As DockControl(), ByVal selectedControl As DockControl)
            MyBase.New(width, height, controls, selectedControl)
        End Sub
    End Class

End Namespace
