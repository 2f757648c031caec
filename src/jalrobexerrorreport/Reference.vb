' Calls the ErrorReport SOAP web service over HTTP. SubmitError sends six strings and blocks until
' the service's Boolean answer arrives. SubmitErrorAsync sends the same call through InvokeAsync
' with a callback cached in a field, and that callback raises SubmitErrorCompleted with event args
' whose Result reads the Boolean. Url and UseDefaultCredentials are redeclared so that default
' credentials switched on automatically for a local endpoint are switched off again when Url later
' points elsewhere, unless a caller set credentials explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jalrobexerrorreport
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ErrorReportSoap", [Namespace]:="http://www.jalrobex.com/ErrorReport")>  _
    Public Class ErrorReport
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first async call and reused afterwards, so every SubmitErrorAsync call
        ''' shares one delegate.
        ''' </summary>
        Private SubmitErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only after the constructor turned default credentials on for a local endpoint. Any
        ''' assignment through UseDefaultCredentials makes it True, which stops the Url setter from
        ''' touching credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.JalroBex_jalrobexerrorreport_ErrorReport
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the line above, because that setter has just set the flag True; this
                ' records that the choice was automatic.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Example: the endpoint is localhost on port 8080 with automatic credentials and
                ' the new value names another host, so all three tests pass and credentials are
                ' turned off. Writing MyBase directly leaves the flag False.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event SubmitErrorCompleted As SubmitErrorCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalrobex.com/ErrorReport/SubmitError", RequestNamespace:="http://www.jalrobex.com/ErrorReport", ResponseNamespace:="http://www.jalrobex.com/ErrorReport", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubmitError(ByVal ErrorReport As String, ByVal ErrorMessage As String, ByVal CustomerName As String, ByVal SubmitterName As String, ByVal emailaddress As String, ByVal Comments As String) As Boolean
            ' Argument order must match the operation's parameters. Invoke returns the decoded
            ' response values, and element 0 holds the Boolean result.
            Dim results() As Object = Me.Invoke("SubmitError", New Object() {ErrorReport, ErrorMessage, CustomerName, SubmitterName, emailaddress, Comments})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SubmitErrorAsync(ByVal ErrorReport As String, ByVal ErrorMessage As String, ByVal CustomerName As String, ByVal SubmitterName As String, ByVal emailaddress As String, ByVal Comments As String)
            Me.SubmitErrorAsync(ErrorReport, ErrorMessage, CustomerName, SubmitterName, emailaddress, Comments, Nothing)
        End Sub
        
        Public Overloads Sub SubmitErrorAsync(ByVal ErrorReport As String, ByVal ErrorMessage As String, ByVal CustomerName As String, ByVal SubmitterName As String, ByVal emailaddress As String, ByVal Comments As String, ByVal userState As Object)
            If (Me.SubmitErrorOperationCompleted Is Nothing) Then
                Me.SubmitErrorOperationCompleted = AddressOf Me.OnSubmitErrorOperationCompleted
            End If
            Me.InvokeAsync("SubmitError", New Object() {ErrorReport, ErrorMessage, CustomerName, SubmitterName, emailaddress, Comments}, Me.SubmitErrorOperationCompleted, userState)
        End Sub
        
        Private Sub OnSubmitErrorOperationCompleted(ByVal arg As Object)
            ' SubmitErrorCompletedEvent is the backing field VB makes for the event. It is Nothing
            ' when no handler is attached, and nothing is raised then.
            If (Not (Me.SubmitErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SubmitErrorCompleted(Me, New SubmitErrorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call started with this userState; the handler then sees
        ''' Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Counts a URL as local only when its host is localhost, compared ignoring case, and its
        ''' port is 1024 or above. A URL with no port uses the scheme default, e.g. 80 for http, so
        ''' it is not local. Nothing returns False, and a malformed string makes New Uri throw
        ''' UriFormatException.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Carries the async outcome to SubmitErrorCompleted handlers; Error, Cancelled and UserState
    ''' come from the base class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SubmitErrorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before the results are read: a TargetInvocationException wrapping Error
                ' when the call failed, or InvalidOperationException when it was cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
End Namespace
