' Stand-in for the maker's SOAP web services (error report, feedback, product registration): a small HTTP
' server on 127.0.0.1 that answers the three SOAP 1.1 document/literal calls sent by the proxies in
' src/jalrobexerrorreport, src/jalrobexfeedback and src/jalrobexRegisterProduct. Each submission is written
' whole (service, time and every field sent) to a text file of its own in the data folder, and the answer is
' True once it is stored. A request it can't read gets a SOAP fault.
' Usage: mono WebServices.exe [--port 8088] [--data <folder>]   (the URL settings of My.Settings use 8088)
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml.Linq

Module Program
    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    ' Path -> service, namespace and method, as the proxies' SoapDocumentMethod attributes give them.
    Private ReadOnly Services As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase) From {
        {"/ErrorReport.asmx", {"ErrorReport", "http://www.jalrobex.com/ErrorReport", "SubmitError"}},
        {"/Feedback.asmx", {"Feedback", "http://www.jalrobex.com/Feedback", "LeaveFeedback"}},
        {"/RegisterProduct.asmx", {"RegisterProduct", "http://www.jalrobex.example/RegisterProduct", "Submit_Register"}}}

    Private intCount As Integer

    Sub Main(ByVal args As String())
        Dim port As Integer = 8088
        Dim dataFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Submissions")
        If args.Length Mod 2 <> 0 Then Usage()
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : port = Integer.Parse(args(i + 1))
                Case "--data" : dataFolder = Path.GetFullPath(args(i + 1))
                Case Else : Usage()
            End Select
        Next

        Directory.CreateDirectory(dataFolder)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("Listening on http://127.0.0.1:{0}/, recording to {1}", port, dataFolder)
        Do
            Answer(listener.GetContext(), dataFolder)
        Loop
    End Sub

    Private Sub Usage()
        Console.Error.WriteLine("Usage: WebServices.exe [--port 8088] [--data <folder>]")
        Environment.Exit(2)
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext, ByVal dataFolder As String)
        Dim request As HttpListenerRequest = context.Request
        Dim service As String() = Nothing
        Dim status As Integer = 200
        Dim faultCode As String = "soap:Client"
        Dim reply As XElement
        Try
            If request.HttpMethod <> "POST" OrElse Not Services.TryGetValue(request.Url.AbsolutePath, service) Then
                Throw New FormatException("No SOAP service at " & request.HttpMethod & " " & request.Url.AbsolutePath)
            End If
            Dim ns As XNamespace = service(1)
            Dim action As String = If(request.Headers("SOAPAction"), "").Trim(""""c)
            If action <> service(1) & "/" & service(2) Then
                Throw New FormatException("Unknown SOAPAction '" & action & "' at " & request.Url.AbsolutePath)
            End If
            Dim body As XElement = XDocument.Load(request.InputStream).Root.Element(Soap + "Body")
            Dim method As XElement = body?.Element(ns + service(2))
            If method Is Nothing Then Throw New FormatException("The SOAP body holds no " & service(2) & " element")

            faultCode = "soap:Server"
            Save(dataFolder, service, method)
            reply = New XElement(ns + (service(2) & "Response"), New XElement(ns + (service(2) & "Result"), "true"))
        Catch ex As Exception
            status = 500
            ' SOAP 1.1 puts a detail element in a fault about the body; the proxy then raises a SoapException.
            reply = New XElement(Soap + "Fault", New XElement("faultcode", faultCode), New XElement("faultstring", ex.Message),
                                 New XElement("detail"))
        End Try

        Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
                                     New XElement(Soap + "Body", reply))
        Dim bytes As Byte() = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" &
                                                     envelope.ToString(SaveOptions.DisableFormatting))
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ' One file per submission, e.g. Feedback-20240131-142500-1.txt: "name: value" lines, the later lines
    ' of a value of several lines indented by two spaces.
    Private Sub Save(ByVal dataFolder As String, ByVal service As String(), ByVal method As XElement)
        Dim stamp As DateTime = DateTime.Now
        Dim text As New StringBuilder()
        text.Append("Service: " & service(0) & vbLf)
        text.Append("Method: " & service(2) & vbLf)
        text.Append("Time: " & stamp.ToString("yyyy-MM-dd HH:mm:ss") & vbLf)
        For Each field As XElement In method.Elements()
            text.Append(field.Name.LocalName & ": " & field.Value.Replace(vbCrLf, vbLf).Replace(vbLf, vbLf & "  ") & vbLf)
        Next
        Dim strFile As String
        Do
            intCount += 1
            strFile = Path.Combine(dataFolder, String.Format("{0}-{1:yyyyMMdd-HHmmss}-{2}.txt", service(0), stamp, intCount))
        Loop While File.Exists(strFile)
        File.WriteAllText(strFile, text.ToString())
    End Sub
End Module
