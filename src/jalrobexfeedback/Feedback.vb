' Calls the Feedback SOAP web service over HTTP to submit eight text fields and get back a
' Boolean. LeaveFeedback waits for the answer, while LeaveFeedbackAsync starts the same call
' through InvokeAsync. The async response arrives on OnLeaveFeedbackOperationCompleted, which
' raises LeaveFeedbackCompleted with the results, error, cancel flag and caller's state. The
' constructor reads the endpoint from application settings. The redeclared Url and
' UseDefaultCredentials share a flag that decides whether a later Url change may switch automatic
' default credentials off.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jalrobexfeedback
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="FeedbackSoap", [Namespace]:="http://www.jalrobex.com/Feedback")>  _
    Public Class Feedback
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Assigned on the first async call and then reused for every later one.
        ''' </summary>
        Private LeaveFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once credentials are chosen explicitly, including in the constructor's non-local
        ''' branch; only the local-endpoint branch leaves it False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.JalroBex_com_jalrobex_www_Feedback
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Reset after the line above, because the property setter has just set it True.
                ' Leaving it True would stop the Url setter from later disabling these automatic
                ' credentials.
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
                ' Turns default credentials off only when moving from a local endpoint whose
                ' credentials were set automatically to a non-local one, e.g. a local endpoint on
                ' port 8080 changed to a remote host. Moving between two local URLs keeps them on.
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
        
        Public Event LeaveFeedbackCompleted As LeaveFeedbackCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalrobex.com/Feedback/LeaveFeedback", RequestNamespace:="http://www.jalrobex.com/Feedback", ResponseNamespace:="http://www.jalrobex.com/Feedback", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeaveFeedback(ByVal strFeedback As String, ByVal strCompany As String, ByVal strContact As String, ByVal strPhone As String, ByVal strEmail As String, ByVal strComments As String, ByVal strSuggestions As String, ByVal strPayFor As String) As Boolean
            ' Arguments go in the operation's parameter order; results(0) holds the service's
            ' return value, cast to Boolean.
            Dim results() As Object = Me.Invoke("LeaveFeedback", New Object() {strFeedback, strCompany, strContact, strPhone, strEmail, strComments, strSuggestions, strPayFor})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub LeaveFeedbackAsync(ByVal strFeedback As String, ByVal strCompany As String, ByVal strContact As String, ByVal strPhone As String, ByVal strEmail As String, ByVal strComments As String, ByVal strSuggestions As String, ByVal strPayFor As String)
            ' Passes Nothing as userState, so the completion handler receives no caller state.
            Me.LeaveFeedbackAsync(strFeedback, strCompany, strContact, strPhone, strEmail, strComments, strSuggestions, strPayFor, Nothing)
        End Sub
        
        Public Overloads Sub LeaveFeedbackAsync(ByVal strFeedback As String, ByVal strCompany As String, ByVal strContact As String, ByVal strPhone As String, ByVal strEmail As String, ByVal strComments As String, ByVal strSuggestions As String, ByVal strPayFor As String, ByVal userState As Object)
            If (Me.LeaveFeedbackOperationCompleted Is Nothing) Then
                Me.LeaveFeedbackOperationCompleted = AddressOf Me.OnLeaveFeedbackOperationCompleted
            End If
            Me.InvokeAsync("LeaveFeedback", New Object() {strFeedback, strCompany, strContact, strPhone, strEmail, strComments, strSuggestions, strPayFor}, Me.LeaveFeedbackOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeaveFeedbackOperationCompleted(ByVal arg As Object)
            ' With no handler attached nothing is raised, and the result is dropped.
            If (Not (Me.LeaveFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeaveFeedbackCompleted(Me, New LeaveFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Local means the host is localhost in any letter case and the port is 1024 or higher. A
        ''' URL without a port takes its scheme default, e.g. 443 for https, so it is not local.
        ''' Nothing returns False.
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
    
End Namespace
