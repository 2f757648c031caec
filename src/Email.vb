''' <summary>
''' Holds the mail server settings. Only UseEmail and UseCred can change after construction.
''' </summary>
Public Class Email

	Private mvarUseEmail As Boolean
	Private mvarSMTPOutgoing As String
	Private mvarUseCred As Boolean
	Private mvarUsername As String
	Private mvarPassword As String
	''' <summary>
	''' The port is stored as the string given and is not checked here.
	''' </summary>
	Private mvarPort As String
	Private mvarReplyTo As String

	Public Sub New(ByVal UseEmail As Boolean, ByVal SMTPOutgoing As String, ByVal UseCred As Boolean, ByVal Username As String, _
	 ByVal Password As String, ByVal Port As String, ByVal ReplyTo As String)
        ' this is used to create email settings architecture
		mvarUseEmail = UseEmail
		mvarSMTPOutgoing = SMTPOutgoing
		mvarUseCred = UseCred
		mvarUsername = Username
		mvarPassword = Password
		mvarPort = Port
		mvarReplyTo = ReplyTo
	End Sub

	''' <summary>
	''' Several properties are declared without a type, so callers receive Object and must convert
	''' the value themselves.
	''' </summary>
	ReadOnly Property SMTPOutgoing
        ' this is the SMTP outgoing server
		Get
			Return mvarSMTPOutgoing
		End Get
	End Property

	Property UseEmail As Boolean
        ' this used to avoid sending of the mail
		Get
			Return mvarUseEmail
		End Get
		Set(ByVal value As Boolean)
			mvarUseEmail = value
		End Set
	End Property

	Property UseCred As Boolean
		Get
			Return mvarUseCred
		End Get
		Set(ByVal value As Boolean)
			mvarUseCred = value
		End Set
	End Property

	ReadOnly Property Username
        ' this is the username used for the email settings
		Get
			Return mvarUsername
		End Get
	End Property

	ReadOnly Property Password
        ' this is the password used for the email settings 
		Get
			Return mvarPassword
		End Get
	End Property

	ReadOnly Property Port
        ' the port may differ in some cases, make it dynamic
		Get
			Return mvarPort
		End Get
	End Property

	ReadOnly Property ReplyTo
		Get
			Return mvarReplyTo
		End Get
	End Property

End Class
