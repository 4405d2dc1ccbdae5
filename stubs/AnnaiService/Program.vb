' Stand-in for the outside notice web service (Annai.asmx): a SOAP 1.1 service on localhost that
' answers GetAnnai with the notice text and address it was started with.
' Usage: AnnaiService.exe <notice text> <address> [prefix, default http://localhost:8731/]
Module Program

    Private Const NS As String = "http://service.invoice-app.example"
    Private Const SOAP_NS As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Function Main(ByVal args() As String) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: AnnaiService.exe <notice text> <address> [prefix]")
            Return 1
        End If
        Dim listener As New HttpListener()
        listener.Prefixes.Add(If(args.Length > 2, args(2), "http://localhost:8731/"))
        listener.Start()
        Console.WriteLine("AnnaiService listening on " & listener.Prefixes(0))
        ' Runs until the process is stopped (Ctrl+C or kill).
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Answer(ctx, args(0), args(1))
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            End Try
        Loop
    End Function

    Private Sub Answer(ByVal ctx As HttpListenerContext, ByVal text As String, ByVal address As String)
        Dim request As New XmlDocument()
        request.Load(ctx.Request.InputStream)
        Dim nsm As New XmlNamespaceManager(request.NameTable)
        nsm.AddNamespace("soap", SOAP_NS)
        nsm.AddNamespace("a", NS)
        Dim isGetAnnai As Boolean = ctx.Request.Headers("SOAPAction") = """" & NS & "/GetAnnai""" _
            AndAlso request.SelectSingleNode("/soap:Envelope/soap:Body/a:GetAnnai", nsm) IsNot Nothing

        Dim buffer As New MemoryStream()
        Using w As XmlWriter = XmlWriter.Create(buffer, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", SOAP_NS)
            w.WriteStartElement("Body", SOAP_NS)
            If isGetAnnai Then
                w.WriteStartElement("GetAnnaiResponse", NS)
                w.WriteStartElement("GetAnnaiResult", NS)
                w.WriteElementString("string", NS, text)
                w.WriteElementString("string", NS, address)
                w.WriteEndElement()
                w.WriteEndElement()
            Else
                w.WriteStartElement("Fault", SOAP_NS)
                w.WriteElementString("faultcode", "", "soap:Client")
                w.WriteElementString("faultstring", "", "Unknown operation: " & ctx.Request.Headers("SOAPAction"))
                w.WriteEndElement()
            End If
            w.WriteEndElement()
            w.WriteEndElement()
        End Using

        ctx.Response.StatusCode = If(isGetAnnai, 200, 500)
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = buffer.Length
        ctx.Response.OutputStream.Write(buffer.ToArray(), 0, CInt(buffer.Length))
        ctx.Response.Close()
    End Sub

End Module
