' Adds a call count to a value/description pair, which ToString shows after the description, so
' Sales with count 3 displays as "Sales (3)".
Imports System.Data.SqlClient


Public Class ExtendedValueDescriptionPair
    Inherits ValueDescriptionPair
    Public CallCount As Integer
    Public Sub New(ByVal NewValue As Object, ByVal NewDescription As String, ByVal newCallCount As Integer)
        MyBase.New(NewValue, NewDescription)
        CallCount = newCallCount
    End Sub
    Overrides Function ToString() As String
        Return Description & " (" & CallCount & ")"
    End Function
End Class
