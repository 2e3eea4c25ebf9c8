' Stand-in for the two SOAP services that the clients call, the profile service and the
' content-producer service; the real ones can't be had here. It keeps nothing and checks no
' password. Each SOAP 1.1 POST, on any path of http://127.0.0.1:<port>/, is answered with
' <OpResult xsi:type="xsd:string">: the operation's name, then each parameter's value in the
' order received, separated by spaces, an array's items joined by commas. GetCarriers answers
' the carrier names given on the command line. An Input or xml parameter that is not
' well-formed XML gets a soap:Client fault with the parser's message and an empty detail,
' which tells the client that the fault is in the Body, not a header.
' Usage: SoapStandIn <port> [carrier ...]
Public Module SoapStandIn
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const XsiNs As String = "http://www.w3.org/2001/XMLSchema-instance"

    Public Sub Main(ByVal args As String())
        Dim address As String = "http://127.0.0.1:" & args(0) & "/"
        Dim carriers As String() = args.Skip(1).ToArray()
        Dim listener As New HttpListener()
        listener.Prefixes.Add(address)
        listener.Start()
        Console.WriteLine("SoapStandIn listening on " & address)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context, carriers)
            Catch ex As HttpListenerException
                ' The client went away before the answer was written.
            End Try
        Loop
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext, ByVal carriers As String())
        If context.Request.HttpMethod <> "POST" Then
            context.Response.StatusCode = 405
            context.Response.Close()
            Return
        End If
        Dim request As New XmlDocument()
        Dim operation As XmlElement
        Dim values As New List(Of String)
        Try
            request.Load(context.Request.InputStream)
            Dim body As XmlElement = request.DocumentElement("Body", SoapNs)
            operation = body.ChildNodes.OfType(Of XmlElement)().First()
            For Each parameter As XmlElement In operation.ChildNodes.OfType(Of XmlElement)()
                Dim items = parameter.ChildNodes.OfType(Of XmlElement)().Select(Function(item) item.InnerText)
                If items.Any() Then
                    values.Add(String.Join(",", items))
                Else
                    If parameter.LocalName = "Input" OrElse parameter.LocalName = "xml" Then
                        Call New XmlDocument().LoadXml(parameter.InnerText)
                    End If
                    values.Add(parameter.InnerText)
                End If
            Next
        Catch ex As XmlException
            Write(context, 500, Sub(writer)
                                    writer.WriteStartElement("soap", "Fault", SoapNs)
                                    writer.WriteElementString("faultcode", "soap:Client")
                                    writer.WriteElementString("faultstring", ex.Message)
                                    writer.WriteElementString("detail", "")
                                    writer.WriteEndElement()
                                End Sub)
            Return
        End Try
        Dim name As String = operation.LocalName
        Write(context, 200, Sub(writer)
                                writer.WriteStartElement(name & "Response", operation.NamespaceURI)
                                writer.WriteStartElement(name & "Result", operation.NamespaceURI)
                                If name = "GetCarriers" Then
                                    For Each carrier As String In carriers
                                        writer.WriteStartElement("anyType", operation.NamespaceURI)
                                        writer.WriteAttributeString("xsi", "type", XsiNs, "xsd:string")
                                        writer.WriteString(carrier)
                                        writer.WriteEndElement()
                                    Next
                                Else
                                    writer.WriteAttributeString("xsi", "type", XsiNs, "xsd:string")
                                    writer.WriteString(String.Join(" ", {name}.Concat(values)))
                                End If
                                writer.WriteEndElement()
                                writer.WriteEndElement()
                            End Sub)
    End Sub

    ' Writes a SOAP 1.1 envelope around what content writes into its Body.
    Private Sub Write(ByVal context As HttpListenerContext, ByVal status As Integer, ByVal content As Action(Of XmlWriter))
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        Using writer As XmlWriter = XmlWriter.Create(context.Response.OutputStream, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
            writer.WriteStartElement("soap", "Envelope", SoapNs)
            writer.WriteAttributeString("xmlns", "xsi", Nothing, XsiNs)
            writer.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
            writer.WriteStartElement("soap", "Body", SoapNs)
            content(writer)
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        context.Response.Close()
    End Sub
End Module
