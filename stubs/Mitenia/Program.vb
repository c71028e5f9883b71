' Stands in for the central reservation web service (MiteniaService) that CaltaVik.MiteniaComm reaches
' through its SOAP client hu.caltavik.mitenia.MiteniaService: an HTTP listener on 127.0.0.1 that answers
' the SOAP 1.1 document/literal calls MiteniaComm makes (ClientLogin, GetServices, GetTransportStages,
' GetAccomCont, ReservationSending, Logout) and no others. The work is in Service.vb; the XML of the calls
' and of the DataSets is handed on to XmlSerializer, the way the client serializes them.
' Usage: Mitenia PORT STATEFILE
'   PORT       TCP port on 127.0.0.1; the centre's service address (center_NUraIP) is http://127.0.0.1:PORT/
'   STATEFILE  the service's data; made from MiteniaData.xml beside the program when it doesn't exist yet,
'              written again after each reservation taken
Imports System.Net
Imports System.Xml
Imports System.Xml.Serialization

Module Program
    Const ServiceNamespace As String = "http://mitenia.example/mitenia/MiteniaService"
    Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const SessionCookie As String = "MiteniaSession"

    Private Service As Service
    ''' <summary>Sessions of the clients logged in, by cookie value; the client keeps the cookie in its jar.</summary>
    Private ReadOnly Sessions As New HashSet(Of String)

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: Mitenia PORT STATEFILE")
            Return 2
        End If
        Dim stateFile = Path.GetFullPath(args(1))
        If Not File.Exists(stateFile) Then File.Copy(Path.Combine(AppContext.BaseDirectory, "MiteniaData.xml"), stateFile)
        Service = New Service(stateFile)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Mitenia stand-in listening on http://127.0.0.1:" & args(0) & "/ (data " & stateFile & ")")
        Do
            Dim context = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
            End Try
            context.Response.Close()
        Loop
    End Function

    ''' <summary>Reads the call from the SOAP body, runs the Service method of its name and writes the answer.</summary>
    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim request As New XmlDocument()
        Dim operation As XmlElement = Nothing
        Try
            request.Load(context.Request.InputStream)
            Dim body = request.GetElementsByTagName("Body", SoapNamespace)
            If body.Count > 0 Then operation = body(0).ChildNodes.OfType(Of XmlElement)().FirstOrDefault()
            If operation Is Nothing OrElse operation.NamespaceURI <> ServiceNamespace Then Throw New ArgumentException("Not a call of MiteniaService.")
            Dim method = GetType(Service).GetMethod(operation.LocalName)
            If method Is Nothing Then Throw New ArgumentException("No such operation: " & operation.LocalName)
            Dim cookie = context.Request.Cookies(SessionCookie)
            Dim loggedIn = cookie IsNot Nothing AndAlso Sessions.Contains(cookie.Value)
            If method.Name <> "ClientLogin" AndAlso Not loggedIn Then Throw New UnauthorizedAccessException("Not logged in.")

            ' The same wrapped document/literal shapes as the client's: the call element holds one element per
            ' parameter, the answer element <name>Response holds <name>Result.
            Dim importer As New XmlReflectionImporter()
            Dim parameters = method.GetParameters().Select(Function(p) New XmlReflectionMember With {.MemberName = p.Name, .MemberType = p.ParameterType}).ToArray()
            Dim result = {New XmlReflectionMember With {.MemberName = method.Name & "Result", .MemberType = method.ReturnType}}
            Dim serializers = XmlSerializer.FromMappings({importer.ImportMembersMapping(method.Name, ServiceNamespace, parameters, True),
                                                          importer.ImportMembersMapping(method.Name & "Response", ServiceNamespace, result, True)})
            Dim values = CType(serializers(0).Deserialize(New XmlNodeReader(operation)), Object())
            Console.WriteLine(method.Name)
            Dim value = method.Invoke(Service, values)

            If method.Name = "ClientLogin" AndAlso CBool(value) Then
                Dim session = Guid.NewGuid().ToString("N")
                Sessions.Add(session)
                context.Response.Headers.Add("Set-Cookie", SessionCookie & "=" & session & "; path=/")
            ElseIf method.Name = "Logout" Then
                Sessions.Remove(cookie.Value)
            End If
            Write(context, 200, Sub(w) serializers(1).Serialize(w, New Object() {value}))
        Catch ex As Exception
            Dim e = If(TypeOf ex Is Reflection.TargetInvocationException, ex.InnerException, ex)
            Console.WriteLine("fault: " & e.Message)
            Write(context, 500, Sub(w)
                                    w.WriteStartElement("soap", "Fault", SoapNamespace)
                                    w.WriteElementString("faultcode", If(TypeOf e Is ArgumentException OrElse TypeOf e Is UnauthorizedAccessException, "soap:Client", "soap:Server"))
                                    w.WriteElementString("faultstring", e.Message)
                                    w.WriteEndElement()
                                End Sub)
        End Try
    End Sub

    Private Sub Write(ByVal context As HttpListenerContext, ByVal status As Integer, ByVal body As Action(Of XmlWriter))
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        Using buffer As New MemoryStream()
            Using w = XmlWriter.Create(buffer, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
                w.WriteStartDocument()
                w.WriteStartElement("soap", "Envelope", SoapNamespace)
                w.WriteStartElement("soap", "Body", SoapNamespace)
                body(w)
                w.WriteEndElement()
                w.WriteEndElement()
            End Using
            context.Response.ContentLength64 = buffer.Length
            buffer.WriteTo(context.Response.OutputStream)
        End Using
    End Sub
End Module
