' Stand-in for the Windows service manager's ServiceController (Mono's ServiceType, Status and Start throw
' NotImplementedException). A service is installed when the environment variable named after it ($ as _,
' e.g. MSSQL_JALROBEX for MSSQL$JALROBEX) holds "<port> <program> [<arguments>]": its program runs the
' service, which is Running while something answers on 127.0.0.1:<port>, else Stopped; Start starts the program.
Imports System.Diagnostics
Imports System.Net.Sockets

Namespace Global.System.ServiceProcess

    Public Enum ServiceControllerStatus
        Stopped = 1
        StartPending = 2
        StopPending = 3
        Running = 4
        Paused = 7
    End Enum

    Public Enum ServiceType
        Win32OwnProcess = 16
    End Enum

    Public Class ServiceController
        Inherits System.ComponentModel.Component

        Private ReadOnly mvarName As String

        Public Sub New(ByVal name As String)
            mvarName = name
        End Sub

        Public ReadOnly Property ServiceType() As ServiceType
            Get
                Setting()
                Return ServiceType.Win32OwnProcess
            End Get
        End Property

        Public ReadOnly Property Status() As ServiceControllerStatus
            Get
                Try
                    Using client As New TcpClient("127.0.0.1", CInt(Setting()(0)))
                        Return ServiceControllerStatus.Running
                    End Using
                Catch ex As SocketException
                    Return ServiceControllerStatus.Stopped
                End Try
            End Get
        End Property

        Public Sub Start()
            Dim parts = Setting()
            Process.Start(New ProcessStartInfo(parts(1), If(parts.Length > 2, parts(2), "")) With {.UseShellExecute = False})
        End Sub

        ' The stand-in's services never pause, so there is none to continue.
        Public Sub [Continue]()
            Throw New InvalidOperationException("Cannot resume " & mvarName & " service on computer '.'.")
        End Sub

        ' The setting split into port, program and arguments; a service without one is not installed.
        Private Function Setting() As String()
            Dim value = Environment.GetEnvironmentVariable(mvarName.Replace("$", "_"))
            If String.IsNullOrEmpty(value) Then
                Throw New InvalidOperationException("Service " & mvarName & " was not found on computer '.'.")
            End If
            Return value.Trim().Split(New Char() {" "c}, 3, StringSplitOptions.RemoveEmptyEntries)
        End Function

    End Class

End Namespace
