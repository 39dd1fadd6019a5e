' A stand-in, not the real thing: it answers for both SOAP services that SolveLia calls, the
' auction service (ElnoVexWebService.ZentaLio) and the VIN-decode service
' (TeltaLinWebServices.TeltaLinWebServices), which can't be had here. It holds no data and no
' business logic. It reads each SOAP 1.1 request (document/literal, wrapped, http://tempuri.org/),
' prints the operation and its parameters, and answers OpResult followed by every parameter
' element as it came in, so each ByRef value comes back as it was sent.
' Its sign-in: OpResult is false when szPassword is not the stand-in's own password, and the
' error element then says so. CreateNewQUALERAAffiliate gets the stand-in's own affiliate ID and
' password back. HelloWorld answers "Hello World"; every other call answers true.
' Usage: ServiceStandIn [affiliate ID] [password] [address]
'        (defaults: AFF100 secret http://localhost:8731/)
Public Module ServiceStandIn

    Private ReadOnly SoapNamespace As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly ServiceNamespace As XNamespace = "http://tempuri.org/"

    Public Sub Main(ByVal args() As String)
        Dim affiliateID As String = If(args.Length > 0, args(0), "AFF100")
        Dim password As String = If(args.Length > 1, args(1), "secret")
        Dim address As String = If(args.Length > 2, args(2), "http://localhost:8731/")
        Dim listener As New HttpListener
        listener.Prefixes.Add(address)
        listener.Start()
        Console.WriteLine("Stand-in listening on " & address)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context, affiliateID, password)
            Catch ex As Exception
                Console.WriteLine("Not answered: " & ex.Message)
                context.Response.StatusCode = 500
                context.Response.Close()
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext, ByVal affiliateID As String, ByVal password As String)
        Dim operation As XElement = XDocument.Load(context.Request.InputStream).Root.Element(SoapNamespace + "Body").Elements().First()
        Dim name As String = operation.Name.LocalName
        Console.WriteLine(name & String.Concat(operation.Elements().Select(Function(p) " " & p.Name.LocalName & "=" & p.Value)))

        Dim result As String = "true"
        Dim sentPassword As XElement = operation.Element(ServiceNamespace + "szPassword")
        If name = "HelloWorld" Then
            result = "Hello World"
        ElseIf name = "CreateNewQUALERAAffiliate" Then
            operation.SetElementValue(ServiceNamespace + "szQUALERAAffiliateID", affiliateID)
            operation.SetElementValue(ServiceNamespace + "szPassword", password)
        ElseIf sentPassword IsNot Nothing AndAlso sentPassword.Value <> password Then
            result = "false"
            For Each errorElement As XElement In operation.Elements().Where(Function(p) p.Name.LocalName = "szReturningErrorMessages" OrElse p.Name.LocalName = "szErrorDescription")
                errorElement.Value = "The password is wrong."
            Next
        End If

        Dim answerBody As New XElement(ServiceNamespace + (name & "Response"), New XElement(ServiceNamespace + (name & "Result"), result), operation.Elements())
        Dim envelope As New XDocument(New XElement(SoapNamespace + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", SoapNamespace.NamespaceName), New XElement(SoapNamespace + "Body", answerBody)))
        context.Response.ContentType = "text/xml; charset=utf-8"
        Using writer As New IO.StreamWriter(context.Response.OutputStream, New Text.UTF8Encoding(False))
            envelope.Save(writer)
        End Using
    End Sub

End Module
