' A SOAP client proxy that sends one product registration (company, contact, phone, email,
' country, sector, how the product was found, number of users) to a web service and gets back a
' Boolean. Submit_Register blocks on Invoke. Submit_RegisterAsync calls InvokeAsync instead, and
' its cached callback raises Submit_RegisterCompleted with a Submit_RegisterCompletedEventArgs
' whose Result either rethrows the failure or returns the Boolean. The shadowed Url and
' UseDefaultCredentials properties share one flag. Through it, a localhost endpoint on port 1024
' or above gets default credentials until the caller sets credentials or moves the URL to a
' non-local endpoint.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jalrobexRegisterProduct
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RegisterProductSoap", [Namespace]:="http://www.jalrobex.example/RegisterProduct"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RegisterProduct
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created on the first asynchronous call and reused by every later one.
        ''' </summary>
        Private Submit_RegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically for a local
        ''' endpoint. Once it is true, the Url setter never changes credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The URL comes from application settings and is assigned through the shadowed setter.
            ' At that point the flag is still False, so the setter's credential check runs against
            ' the base URL.
            Me.Url = My.MySettings.Default.JalroBex_jalrobexRegisterProduct_RegisterProduct
            ' For example, a localhost endpoint on port 8080 passes the test. It turns on default
            ' credentials but leaves the flag false, so a later Url change can undo them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint counts as explicitly configured, so later Url changes leave
                ' credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when the endpoint moves from local to
                ' non-local and the caller never set them. Moving from localhost port 8080 to a
                ' remote host clears them, but moving between two local ports keeps them.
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
                ' A caller's choice is final: later Url assignments will no longer switch default
                ' credentials off.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event Submit_RegisterCompleted As Submit_RegisterCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.jalrobex.example/RegisterProduct/Submit_Register", RequestNamespace:="http://www.jalrobex.example/RegisterProduct", ResponseNamespace:="http://www.jalrobex.example/RegisterProduct", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Submit_Register(ByVal RegisterProduct As String, ByVal strCompany As String, ByVal strContact As String, ByVal strPhone As String, ByVal strEmail As String, ByVal strCountry As String, ByVal strSector As String, ByVal strFoundUs As String, ByVal strFoundUsOther As String, ByVal intNoOfUsers As Integer) As Boolean
            ' The argument array must follow the service's parameter order. The single return
            ' value arrives as element 0 of the result array.
            Dim results() As Object = Me.Invoke("Submit_Register", New Object() {RegisterProduct, strCompany, strContact, strPhone, strEmail, strCountry, strSector, strFoundUs, strFoundUsOther, intNoOfUsers})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Submit_RegisterAsync(ByVal RegisterProduct As String, ByVal strCompany As String, ByVal strContact As String, ByVal strPhone As String, ByVal strEmail As String, ByVal strCountry As String, ByVal strSector As String, ByVal strFoundUs As String, ByVal strFoundUsOther As String, ByVal intNoOfUsers As Integer)
            Me.Submit_RegisterAsync(RegisterProduct, strCompany, strContact, strPhone, strEmail, strCountry, strSector, strFoundUs, strFoundUsOther, intNoOfUsers, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Submit_RegisterAsync(ByVal RegisterProduct As String, ByVal strCompany As String, ByVal strContact As String, ByVal strPhone As String, ByVal strEmail As String, ByVal strCountry As String, ByVal strSector As String, ByVal strFoundUs As String, ByVal strFoundUsOther As String, ByVal intNoOfUsers As Integer, ByVal userState As Object)
            ' The callback delegate is built lazily, so callers who use only the synchronous
            ' method never allocate it.
            If (Me.Submit_RegisterOperationCompleted Is Nothing) Then
                Me.Submit_RegisterOperationCompleted = AddressOf Me.OnSubmit_RegisterOperationCompleted
            End If
            ' userState travels with the call and comes back in the event arguments so handlers
            ' can tell concurrent calls apart. The shorter overload passes Nothing.
            Me.InvokeAsync("Submit_Register", New Object() {RegisterProduct, strCompany, strContact, strPhone, strEmail, strCountry, strSector, strFoundUs, strFoundUsOther, intNoOfUsers}, Me.Submit_RegisterOperationCompleted, userState)
        End Sub
        
        Private Sub OnSubmit_RegisterOperationCompleted(ByVal arg As Object)
            ' Submit_RegisterCompletedEvent is the backing field VB creates for the event. With no
            ' handler attached, the completion is silently dropped.
            If (Not (Me.Submit_RegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Submit_RegisterCompleted(Me, New Submit_RegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending asynchronous call that was started with the same userState
            ' object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Null or empty input is reported as not local. Otherwise the endpoint counts as local
        ''' only if the host is "localhost" (any case) and the port is 1024 or higher, so localhost
        ''' on port 80 is not local.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for a relative or malformed string, and that exception
            ' reaches the caller of the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub Submit_RegisterCompletedEventHandler(ByVal sender As Object, ByVal e As Submit_RegisterCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Submit_RegisterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw response array as received; element 0 is read only on demand.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws the stored error, or reports cancellation, before results are touched, so
                ' a failed or cancelled call never yields a Boolean.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
End Namespace
