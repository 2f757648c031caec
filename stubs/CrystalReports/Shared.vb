' Stand-in for the reports engine's shared types (CrystalDecisions.Shared): parameter values and
' table sign-in details, kept as the program sets them for the stand-in ReportDocument.
Namespace Global.CrystalDecisions.Shared

    ''' <summary>One parameter value.</summary>
    Public Class ParameterDiscreteValue
        Public Property Value() As Object
    End Class

    ''' <summary>
    ''' The values of a parameter field. Add keeps a copy of the value, so one ParameterDiscreteValue
    ''' reused with Value "1" then "2" adds 1 and 2.
    ''' </summary>
    Public Class ParameterValues
        Friend ReadOnly Items As New List(Of ParameterDiscreteValue)

        Public Sub Add(ByVal value As ParameterDiscreteValue)
            Items.Add(New ParameterDiscreteValue With {.Value = value.Value})
        End Sub

        Friend Function Copy() As ParameterValues
            Dim result As New ParameterValues
            For Each value As ParameterDiscreteValue In Items
                result.Add(value)
            Next
            Return result
        End Function
    End Class

    Public Class TableLogOnInfo
        Public ReadOnly Property ConnectionInfo() As New ConnectionInfo

        Friend Function Copy() As TableLogOnInfo
            Dim result As New TableLogOnInfo
            With result.ConnectionInfo
                .IntegratedSecurity = ConnectionInfo.IntegratedSecurity
                .ServerName = ConnectionInfo.ServerName
                .DatabaseName = ConnectionInfo.DatabaseName
                .UserID = ConnectionInfo.UserID
                .Password = ConnectionInfo.Password
            End With
            Return result
        End Function
    End Class

    Public Class ConnectionInfo
        Public Property IntegratedSecurity() As Boolean
        Public Property ServerName() As String = ""
        Public Property DatabaseName() As String = ""
        Public Property UserID() As String = ""
        Public Property Password() As String = ""
    End Class

End Namespace
