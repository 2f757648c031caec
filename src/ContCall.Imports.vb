#Region "Imports"
Imports System.Data.SqlClient

#End Region

Partial Public Class ContCall
    Inherits TD.SandDock.UserTabbedDocument

#Region "UI Declarations"
#End Region

End Class
