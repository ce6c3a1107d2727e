' Stand-in for the vendor's AreaCodeWorld web service, which is also this product's licence
' server; the real one can't be had here. It listens on http://localhost:PORT/ (18089, or the
' port given as the first argument), answers a plain GET, and answers the SOAP AreaCodeWorld
' call with a refusal of the key that it was sent: the NPA and NXX that it received, a MESSAGE
' naming the key, and no other data and no credits. It accepts no key.
Module Program

    Const ServiceNamespace As String = "http://www.symeza.com/"

    Sub Main(ByVal args() As String)

        Dim Port As String = If(args.Length > 0, args(0), "18089")
        Dim Listener As New System.Net.HttpListener
        Listener.Prefixes.Add("http://localhost:" & Port & "/")
        Listener.Start()
        Console.WriteLine("AreaCodeWorld web service stand-in on http://localhost:" & Port & "/")

        Do
            Dim Context As System.Net.HttpListenerContext = Listener.GetContext()
            Dim Answer As String = "AreaCodeWorld web service stand-in"
            Context.Response.ContentType = "text/plain"

            If Context.Request.HttpMethod = "POST" Then
                Dim Request As XDocument = XDocument.Load(Context.Request.InputStream)
                Dim Result As XElement = _
                    <AreaCodeWorldResult xmlns="http://www.symeza.com/">
                        <NPA><%= Value(Request, "NPA") %></NPA>
                        <NXX><%= Value(Request, "NXX") %></NXX>
                        <MESSAGE>License key <%= Value(Request, "LicenseKey") %> is not valid.</MESSAGE>
                    </AreaCodeWorldResult>
                Answer = "<?xml version=""1.0"" encoding=""utf-8""?>" & _
                    <soap:Envelope xmlns:soap="http://schemas.xmlsoap.org/soap/envelope/">
                        <soap:Body>
                            <AreaCodeWorldResponse xmlns="http://www.symeza.com/"><%= Result %></AreaCodeWorldResponse>
                        </soap:Body>
                    </soap:Envelope>.ToString()
                Context.Response.ContentType = "text/xml; charset=utf-8"
            End If

            Dim Bytes() As Byte = System.Text.Encoding.UTF8.GetBytes(Answer)
            Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
            Context.Response.Close()
        Loop

    End Sub

    ' The text of the request's element of that name, or "" when it was not sent.
    Function Value(ByVal Request As XDocument, ByVal Name As String) As String
        Dim Element As XElement = Request.Descendants(XName.Get(Name, ServiceNamespace)).FirstOrDefault()
        Return If(Element Is Nothing, "", Element.Value)
    End Function

End Module
