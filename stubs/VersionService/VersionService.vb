' Stand-in for the version service that CheckVersion.Service1 calls, a server this machine cannot
' reach (SOAP 1.1, document/literal, namespace http://www.musicservice.example/). It answers
' CheckVersion with "1" when the Version sent is older than the latest version it was started with,
' else "0", and a request it can't read with a SOAP fault.
' Run: mono VersionService.exe LATEST-VERSION PORT
' The program reaches it with http_proxy=http://127.0.0.1:PORT, or by setting Service1.Url.
Module VersionService
    Sub Main(ByVal args() As String)
        Dim latest As New Version(args(0))
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & args(1) & "/")
        listener.Start()
        Console.WriteLine("Version service: latest " & latest.ToString() & " on port " & args(1))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim reply As XElement
            Try
                Dim request As XDocument = XDocument.Load(context.Request.InputStream)
                Dim sent As New Version(request...<ms:CheckVersion>.<ms:Version>.Single().Value)
                reply = <ms:CheckVersionResponse>
                            <ms:CheckVersionResult xsi:type="xsd:string"><%= If(sent < latest, "1", "0") %></ms:CheckVersionResult>
                        </ms:CheckVersionResponse>
                context.Response.StatusCode = 200
            Catch ex As Exception
                reply = <soap:Fault>
                            <faultcode>soap:Client</faultcode>
                            <faultstring><%= ex.Message %></faultstring>
                        </soap:Fault>
                context.Response.StatusCode = 500
            End Try
            Dim body() As Byte = Encoding.UTF8.GetBytes(<soap:Envelope xmlns:xsd="http://www.w3.org/2001/XMLSchema"><soap:Body><%= reply %></soap:Body></soap:Envelope>.ToString())
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub
End Module
