' Stand-in for the server of the TELBENEX data service (the SOAP web service that the program's proxy
' DALVIVIO.TelbeNexDataService.TELBENEXDataService calls), which can't be had here.
' It listens on 127.0.0.1 and answers the service's SOAP 1.1 calls from data files, each looked up first in the
' folder given on the command line, then in the Data folder beside this program:
'   GetModels, GetCities        Models.xml, Cities.xml (as the program's serializer writes them)
'   GetOEMModels(regCode)       OEMModels_<regCode>.xml
'   GetVersion(clientVersion)   Versions.xml (the data version)
'   GetProgramVersion           ProgramVersion.xml
'   HelloWorld                  a greeting
' GetCustomer refuses every registration code with a SOAP fault, and there are no images (GET Images/... is 404).
' Usage: DataServiceStandIn.exe <port> <data folder> [<seconds to run, default 3600> [<parent process id>]]
' It stops when the time is up or the parent process has ended.
Module Program
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const ServiceNs As String = "http://tempuri.org/"
    ReadOnly Methods As String() = {"HelloWorld", "GetModels", "GetCities", "GetOEMModels", "GetVersion", "GetCustomer", "GetProgramVersion"}
    ReadOnly Folders As New List(Of String)

    Function Main(args As String()) As Integer
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8642)
        If args.Length > 1 Then Folders.Add(args(1))
        Folders.Add(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data"))
        Dim stopAt As Date = Now.AddSeconds(If(args.Length > 2, CInt(args(2)), 3600))
        Dim parentId As Integer = If(args.Length > 3, CInt(args(3)), 0)

        Using listener As New HttpListener
            listener.Prefixes.Add(String.Format("http://127.0.0.1:{0}/", port))
            listener.Start()
            Console.WriteLine("Listening on http://127.0.0.1:{0}/", port)
            Dim pending = listener.GetContextAsync()
            Do While Now < stopAt AndAlso (parentId = 0 OrElse IsRunning(parentId))
                If pending.Wait(500) Then
                    Answer(pending.Result)
                    pending = listener.GetContextAsync()
                End If
            Loop
        End Using
        Return 0
    End Function

    Function IsRunning(id As Integer) As Boolean
        Try
            Return Not Process.GetProcessById(id).HasExited
        Catch ex As ArgumentException
            Return False
        End Try
    End Function

    Sub Answer(context As HttpListenerContext)
        Dim status As Integer = 200
        Dim reply As XmlDocument
        Try
            If context.Request.HttpMethod = "POST" Then
                reply = Envelope(Invoke(context.Request))
            ElseIf context.Request.Url.AbsolutePath.Contains("/Images/") Then
                context.Response.StatusCode = 404
                context.Response.Close()
                Return
            Else
                ' The service's description: its methods.
                reply = New XmlDocument
                Dim service = reply.AppendChild(reply.CreateElement("service", ServiceNs))
                For Each name In Methods
                    service.AppendChild(reply.CreateElement("method", ServiceNs)).InnerText = name
                Next
            End If
        Catch ex As Exception
            status = 500
            reply = Envelope(Nothing)
            Dim fault = reply.DocumentElement.FirstChild.AppendChild(reply.CreateElement("soap", "Fault", SoapNs))
            fault.AppendChild(reply.CreateElement("faultcode")).InnerText = "soap:Server"
            fault.AppendChild(reply.CreateElement("faultstring")).InnerText = ex.Message
            fault.AppendChild(reply.CreateElement("detail"))
        End Try
        Dim bytes = Text.Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & reply.OuterXml)
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ' Reads the call from the request's SOAP body and returns the method's element with its result.
    Function Invoke(request As HttpListenerRequest) As XmlElement
        Dim doc As New XmlDocument With {.XmlResolver = Nothing}
        doc.Load(request.InputStream)
        Dim ns As New XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("soap", SoapNs)
        Dim method As XmlNode = doc.SelectSingleNode("/soap:Envelope/soap:Body/*", ns)
        Dim argument As XmlNode = method.SelectSingleNode("*")

        Dim response = doc.CreateElement(method.LocalName & "Response", ServiceNs)
        Dim result = response.AppendChild(doc.CreateElement(method.LocalName & "Result", ServiceNs))
        Select Case method.LocalName
            Case "HelloWorld"
                result.InnerText = "Hello World"
            Case "GetProgramVersion"
                result.InnerText = Document(doc, "ProgramVersion.xml").InnerText
            Case "GetModels"
                result.AppendChild(Document(doc, "Models.xml"))
            Case "GetCities"
                result.AppendChild(Document(doc, "Cities.xml"))
            Case "GetOEMModels"
                result.AppendChild(Document(doc, "OEMModels_" & argument.InnerText & ".xml"))
            Case "GetVersion"
                result.AppendChild(Document(doc, "Versions.xml"))
            Case "GetCustomer"
                Throw New InvalidOperationException("Registration code not recognised.")
            Case Else
                Throw New InvalidOperationException("Unknown method " & method.LocalName)
        End Select
        Return response
    End Function

    ' The root element of the data file, as a node of the reply.
    Function Document(reply As XmlDocument, name As String) As XmlNode
        Dim data As New XmlDocument With {.XmlResolver = Nothing}
        data.Load(Find(name))
        Return reply.ImportNode(data.DocumentElement, True)
    End Function

    Function Find(name As String) As String
        For Each folder In Folders
            If File.Exists(Path.Combine(folder, name)) Then Return Path.Combine(folder, name)
        Next
        Throw New FileNotFoundException("No " & name)
    End Function

    Function Envelope(content As XmlNode) As XmlDocument
        Dim doc As New XmlDocument
        Dim body = doc.AppendChild(doc.CreateElement("soap", "Envelope", SoapNs)).AppendChild(doc.CreateElement("soap", "Body", SoapNs))
        If content IsNot Nothing Then body.AppendChild(doc.ImportNode(content, True))
        Return doc
    End Function
End Module
