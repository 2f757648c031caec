''' <summary>
''' Represents an active analyst
''' </summary>
Public Class User

    ''' <summary>
    ''' Holds an analyst's name, ID, group, email and three preference flags, all set once by the
    ''' constructor; only the flags can change afterwards. The constructor also builds a
    ''' VisualStyles helper from the analyst ID and the application's connection string. The two
    ''' layout methods pass a SandDock manager straight to that helper, so a layout is read or
    ''' written there rather than in this class.
    ''' </summary>
    Private mvarAnalystName As String
    Private mvarAnalystID As Integer
    Private mvarGroupName As String
    Private mvarGroupID As Integer
    Private mvarShowStart As Boolean
    Private mvarRegistered As Boolean
    Private mvarShowFeedback As Boolean
    Private mvarEmail As String
    Private mvarVisualStyles As VisualStyles

    Public Sub New(ByVal AnalystName As String, ByVal AnalystId As Integer, ByVal GroupName As String, ByVal GroupID As Integer, ByVal ShowStart As Boolean, ByVal Registered As Boolean, ByVal ShowFeedback As Boolean, ByVal Email As String)
        mvarAnalystName = AnalystName
        mvarAnalystID = AnalystId
        mvarGroupName = GroupName
        mvarGroupID = GroupID
        mvarShowStart = ShowStart
        mvarRegistered = Registered
        mvarShowFeedback = ShowFeedback
        mvarEmail = Email
        ' Runs after mvarAnalystID is assigned because it reads that field; VisualStyles keeps the
        ' ID as text, e.g. 42 becomes "42".
        mvarVisualStyles = New VisualStyles(mvarAnalystID, My.Settings.Database1ConnectionString)

    End Sub


    Public Sub LoadSandDockLayout(ByRef manager As TD.SandDock.SandDockManager)
        mvarVisualStyles.LoadSandDockLayout(manager)
    End Sub

    Public Sub SaveSandDockLayout(ByRef manager As TD.SandDock.SandDockManager)
        ' The analyst ID is passed along, but the shown VisualStyles writes the layout to the
        ' single SandDockLayout setting whatever the ID is.
        mvarVisualStyles.SaveSandDockLayout(manager, mvarAnalystID)
    End Sub

#Region " Properties "
    ''' <summary>
    ''' The read-only identity values are typed Object, so AnalystID and GroupID come back boxed and
    ''' callers need CInt to use them as numbers.
    ''' </summary>
    Public ReadOnly Property AnalystName() As Object
        Get
            Return mvarAnalystName
        End Get
    End Property

    Public ReadOnly Property Email() As Object
        Get
            Return mvarEmail

        End Get
    End Property
    Public Property Registered() As Boolean
        Get
            Return mvarRegistered
        End Get
        Set(ByVal Value As Boolean)
            mvarRegistered = Value
        End Set
    End Property

    Public Property ShowFeedback() As Boolean
        Get
            Return mvarShowFeedback
        End Get
        Set(ByVal Value As Boolean)
            mvarShowFeedback = Value
        End Set
    End Property

    Public Property ShowStart() As Boolean
        Get
            Return mvarShowStart
        End Get
        Set(ByVal Value As Boolean)
            mvarShowStart = Value
        End Set
    End Property

    Public ReadOnly Property AnalystID() As Object
        Get
            Return mvarAnalystID
        End Get
    End Property

    Public ReadOnly Property GroupName() As Object
        Get
            Return mvarGroupName
        End Get
    End Property

    Public ReadOnly Property GroupID() As Object
        Get
            Return mvarGroupID
        End Get
    End Property

#End Region


End Class
