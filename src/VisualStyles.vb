' Keeps the chosen SandDock renderer and moves dock layouts between a SandDockManager and
' application settings. It calls My.Settings.Save after each write, so changes persist at once.
Imports TD.SandDock
Imports System
Imports System.Xml.Serialization


Public Class VisualStyles

    Private mvarRenderer As TD.SandDock.Rendering.RendererBase
    Private mvarUseColours As Boolean
    Private mvarConnectionString As String
    Private mvarUserID As String

    Public Sub New(ByVal UserID As Integer, ByVal connectionString As String)
        mvarConnectionString = connectionString
        ' The Integer ID is converted implicitly to its text form, e.g. 7 becomes "7".
        mvarUserID = UserID
    End Sub

#Region " Properties "
    Public Property Renderer() As TD.SandDock.Rendering.RendererBase
        Get
            Return mvarRenderer
        End Get
        Set(ByVal Value As TD.SandDock.Rendering.RendererBase)

            mvarRenderer = Value
            ' Setting Nothing throws NullReferenceException on ToString after the field is already
            ' assigned, so the saved setting is left unchanged.
            My.Settings.Renderer = Value.ToString
            My.Settings.Save()
        End Set
    End Property


#End Region

    Public Sub SaveSandDockLayout(ByRef Manager As SandDockManager, ByVal userID As Integer)

        My.Settings.SandDockLayout = Manager.GetLayout()
        My.Settings.Save()

    End Sub

    Public Sub LoadSandDockLayout(ByRef Manager As SandDockManager)

        Manager.SetLayout(My.Settings.SandDockLayout)

    End Sub


End Class
