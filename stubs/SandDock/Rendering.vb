' Replacement for the TD.SandDock docking library, written for this project: the renderer types
' the program assigns to its managers. The tab strip draws itself in one plain style.
Namespace Global.TD.SandDock.Rendering

    Public MustInherit Class RendererBase
    End Class

    Public Class Office2003Renderer
        Inherits RendererBase
    End Class

End Namespace
