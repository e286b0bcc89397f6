' Stand-in for the document service (SOAP 1.1 over HTTPS on localhost) used to run and test
' the program on this machine; it answers SolutionScan_GetTipologie only, computed from
' standin-data.xml.
'
' Usage: SolutionDocStandIn.exe <port> <certificate.pfx> <standin-data.xml>
' The PFX is expected without a password. Any POST path is accepted.

Module Program

    ''' <summary>
    ''' Main loads the certificate and the data file once, before any thread starts; afterwards the
    ''' threads only read them. It then accepts loopback connections without end and gives each one
    ''' a background thread running Serve. Serve completes a TLS 1.2 handshake and reads the headers
    ''' up to the blank line, keeping Content-Length and Expect. It refuses anything but POST with
    ''' 405, sends 100 Continue when asked, and reads exactly the body length. Answer turns the
    ''' parsed body into a result or a fault, Envelope wraps it, and a fault goes back with status
    ''' 500. Each connection gets one reply and is then closed.
    ''' </summary>
    ReadOnly SoapNs As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly XsiNs As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
    ReadOnly XsdNs As XNamespace = "http://www.w3.org/2001/XMLSchema"
    ReadOnly TempNs As XNamespace = "http://tempuri.org/"

    Private certificate As X509Certificate2
    Private data As XElement

    Function Main(args As String()) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: SolutionDocStandIn <port> <certificate.pfx> <standin-data.xml>")
            Return 2
        End If
        Dim port = Integer.Parse(args(0))
        certificate = New X509Certificate2(args(1), "")
        data = XElement.Load(args(2))

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on https://localhost:" & port & "/")
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

    Private Sub Serve(client As TcpClient)
        Try
            Using client
                Using ssl As New SslStream(client.GetStream(), False)
                    ssl.AuthenticateAsServer(certificate, False, SslProtocols.Tls12, False)
                    Dim head = ReadHeaders(ssl)
                    Dim lines = head.Split({vbCrLf}, StringSplitOptions.None)
                    Dim length = 0
                    Dim expectContinue = False
                    For Each line In lines.Skip(1)
                        Dim colon = line.IndexOf(":"c)
                        If colon < 0 Then Continue For
                        Dim name = line.Substring(0, colon).Trim().ToLowerInvariant()
                        Dim value = line.Substring(colon + 1).Trim()
                        If name = "content-length" Then length = Integer.Parse(value)
                        If name = "expect" AndAlso value.ToLowerInvariant() = "100-continue" Then expectContinue = True
                    Next
                    If Not lines(0).StartsWith("POST ", StringComparison.OrdinalIgnoreCase) Then
                        Reply(ssl, "405 Method Not Allowed", Encoding.UTF8.GetBytes("only POST is served"), "text/plain")
                        Return
                    End If
                    If expectContinue Then
                        Dim cont = Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                        ssl.Write(cont, 0, cont.Length)
                        ssl.Flush()
                    End If
                    Dim body(length - 1) As Byte
                    Dim got = 0
                    While got < length
                        Dim n = ssl.Read(body, got, length - got)
                        If n <= 0 Then Throw New IOException("connection closed before the end of the body")
                        got += n
                    End While

                    Dim status = "200 OK"
                    Dim content As XElement
                    Try
                        content = Answer(XDocument.Parse(Encoding.UTF8.GetString(body)))
                    Catch ex As Exception
                        status = "500 Internal Server Error"
                        content = Fault(ex.Message)
                    End Try
                    If content.Name = SoapNs + "Fault" Then status = "500 Internal Server Error"
                    Reply(ssl, status, Envelope(content), "text/xml; charset=utf-8")
                End Using
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("connection failed: " & ex.Message)
        End Try
    End Sub

    Private Function ReadHeaders(stream As Stream) As String
        Dim bytes As New List(Of Byte)
        Do
            Dim b = stream.ReadByte()
            If b < 0 Then Throw New IOException("connection closed inside the headers")
            bytes.Add(CByte(b))
            Dim n = bytes.Count
            If n >= 4 AndAlso bytes(n - 4) = 13 AndAlso bytes(n - 3) = 10 AndAlso bytes(n - 2) = 13 AndAlso bytes(n - 1) = 10 Then
                Return Encoding.ASCII.GetString(bytes.ToArray(), 0, n - 4)
            End If
        Loop
    End Function

    Private Sub Reply(stream As Stream, status As String, body As Byte(), contentType As String)
        Dim head = "HTTP/1.1 " & status & vbCrLf &
                   "Content-Type: " & contentType & vbCrLf &
                   "Content-Length: " & body.Length & vbCrLf &
                   "Connection: close" & vbCrLf & vbCrLf
        Dim headBytes = Encoding.ASCII.GetBytes(head)
        stream.Write(headBytes, 0, headBytes.Length)
        stream.Write(body, 0, body.Length)
        stream.Flush()
    End Sub

    ' Picks the operation out of the request envelope and computes its answer (a Body child).
    Private Function Answer(request As XDocument) As XElement
        Dim body = request.Root.Element(SoapNs + "Body")
        Dim operation = If(body Is Nothing, Nothing, body.Elements().FirstOrDefault())
        If operation Is Nothing Then Return Fault("the request has no SOAP 1.1 body")
        If operation.Name <> TempNs + "SolutionScan_GetTipologie" Then
            Return Fault("the stand-in does not serve the operation " & operation.Name.LocalName)
        End If

        Dim user = CStr(operation.Element(TempNs + "Alias_utente"))
        Dim password = Encoding.ASCII.GetString(Convert.FromBase64String(If(CStr(operation.Element(TempNs + "Password")), "")))
        Dim company = CStr(operation.Element(TempNs + "IdAzienda"))

        Dim result As New XElement(TempNs + "SolutionScan_GetTipologieResult")
        Dim known = data.Elements("account").Any(Function(a) CStr(a.Attribute("user")) = user AndAlso CStr(a.Attribute("password")) = password)
        If Not known Then
            result.Add(Item("Errore: utente o password non validi per " & user))
        Else
            Dim found = data.Elements("company").FirstOrDefault(Function(c) CStr(c.Attribute("id")) = company)
            If found IsNot Nothing Then
                For Each t In found.Elements("type")
                    result.Add(New XElement(TempNs + "anyType",
                                            New XAttribute(XsiNs + "type", "ArrayOfAnyType"),
                                            Item(CStr(t.Attribute("name"))),
                                            Item(CStr(t.Attribute("id")))))
                Next
            End If
        End If
        Return New XElement(TempNs + "SolutionScan_GetTipologieResponse", result)
    End Function

    Private Function Item(text As String) As XElement
        Return New XElement(TempNs + "anyType", New XAttribute(XsiNs + "type", "xsd:string"), text)
    End Function

    Private Function Fault(message As String) As XElement
        Return New XElement(SoapNs + "Fault",
                            New XElement("faultcode", "soap:Client"),
                            New XElement("faultstring", message))
    End Function

    Private Function Envelope(content As XElement) As Byte()
        Dim doc As New XDocument(New XDeclaration("1.0", "utf-8", Nothing),
            New XElement(SoapNs + "Envelope",
                New XAttribute(XNamespace.Xmlns + "soap", SoapNs.NamespaceName),
                New XAttribute(XNamespace.Xmlns + "xsi", XsiNs.NamespaceName),
                New XAttribute(XNamespace.Xmlns + "xsd", XsdNs.NamespaceName),
                New XElement(SoapNs + "Body", content)))
        Using buffer As New MemoryStream()
            Using writer As New StreamWriter(buffer, New UTF8Encoding(False))
                doc.Save(writer)
            End Using
            Return buffer.ToArray()
        End Using
    End Function

End Module
