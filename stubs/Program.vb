' Stand-in host for the outside services that the parts call: one small console program that
' serves each stand-in at its own path on http://localhost:80/ (see the README). Each stand-in
' lives in a file of its own and says at its top what it stands in for.
Module Program

    Public Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ' A fault that the stand-in sends back as a SOAP fault, its error code and message in the detail.
    Public Class SoapFault
        Inherits Exception
        Public ReadOnly ErrorCode As String
        Public Sub New(ByVal errorCode As String, ByVal message As String)
            MyBase.New(message)
            Me.ErrorCode = errorCode
        End Sub
    End Class

    ' A SOAP service: gets the body's operation element and the header element (or Nothing), and
    ' gives back the response element's XML and optionally a header's XML.
    Public Delegate Function SoapHandler(ByVal operation As XmlElement, ByVal header As XmlElement, ByRef responseHeader As String) As String

    Private ReadOnly Services As New Dictionary(Of String, SoapHandler)(StringComparer.OrdinalIgnoreCase)

    Sub Main(ByVal args() As String)
        Dim prefix As String = If(args.Length > 0, args(0), "http://*:80/")
        Services("/geoipservice.asmx") = AddressOf GeoIPStandIn.Handle
        Services("/WaehrungsrechnerKlasse.asmx") = AddressOf CurrencyStandIn.Handle
        Services("/ReportServer/ReportService2005.asmx") = AddressOf ReportServiceStandIn.Handle
        Services("/ReportServer/ReportExecution2005.asmx") = AddressOf ReportExecutionStandIn.Handle
        SqlServerStandIn.Start()
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Console.WriteLine("Stand-ins listening on " & prefix)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(context))
        Loop
    End Sub

    Private Sub Serve(ByVal context As HttpListenerContext)
        Dim status As Integer = 200
        Dim body As String
        Try
            Dim handler As SoapHandler = Nothing
            If Not Services.TryGetValue(context.Request.Url.AbsolutePath, handler) Then
                context.Response.StatusCode = 404
                context.Response.Close()
                Return
            End If
            Dim request As New XmlDocument()
            request.Load(context.Request.InputStream)
            Dim ns As New XmlNamespaceManager(request.NameTable)
            ns.AddNamespace("s", SoapNs)
            Dim operation As XmlElement = CType(request.SelectSingleNode("/s:Envelope/s:Body/*", ns), XmlElement)
            Dim header As XmlElement = CType(request.SelectSingleNode("/s:Envelope/s:Header", ns), XmlElement)
            Dim responseHeader As String = Nothing
            Dim result As String = handler(operation, header, responseHeader)
            body = "<soap:Envelope xmlns:soap=""" & SoapNs & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" &
                If(responseHeader Is Nothing, "", "<soap:Header>" & responseHeader & "</soap:Header>") &
                "<soap:Body>" & result & "</soap:Body></soap:Envelope>"
        Catch ex As Exception
            Dim code As String = If(TypeOf ex Is SoapFault, CType(ex, SoapFault).ErrorCode, "rsInternalError")
            status = 500
            body = "<soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body><soap:Fault>" &
                "<faultcode>soap:Server</faultcode><faultstring>" & Esc(ex.Message) & "</faultstring>" &
                "<detail><ErrorCode>" & Esc(code) & "</ErrorCode><Message>" & Esc(ex.Message) & "</Message></detail>" &
                "</soap:Fault></soap:Body></soap:Envelope>"
        End Try
        Dim bytes() As Byte = Encoding.UTF8.GetBytes(body)
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ' Escapes a text for an XML element's content.
    Public Function Esc(ByVal text As String) As String
        Return Security.SecurityElement.Escape(If(text, ""))
    End Function

    ' The text of the operation's child element of that local name, or Nothing.
    Public Function Arg(ByVal operation As XmlElement, ByVal name As String) As String
        For Each child As XmlNode In operation.ChildNodes
            If child.LocalName = name Then Return child.InnerText
        Next
        Return Nothing
    End Function

End Module
