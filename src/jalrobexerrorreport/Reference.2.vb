Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace jalrobexerrorreport
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SubmitErrorCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitErrorCompletedEventArgs)
    
End Namespace
