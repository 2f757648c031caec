Public Class frmCallClosure

    Public Sub New(ByVal CallID As Integer)
        MyBase.New()
        ' This call is required by the Win Form Designer.
        InitializeComponent()
        lblCall.Text = "Closure notes for call " & Format(CallID, "000000") & ":"
    End Sub

    ''' <summary>
    ''' The notes typed for the closure; the caller reads them after OK.
    ''' </summary>
    Public ReadOnly Property ClosureNote() As String
        Get
            Return txtClosureNote.Text
        End Get
    End Property

End Class
