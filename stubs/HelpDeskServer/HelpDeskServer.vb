' Stand-in for the HelpDesk server (the HelpDesk.asmx SOAP web service and its report site),
' which cannot be had here. It listens on loopback and answers, from HelpDeskData.xml and the
' request, only the operations the program calls. Saved PELVIRIA records go to a store file that
' outlives the process.
' Usage: HelpDeskServer.exe [prefix] [data file] [store file]
Public Module HelpDeskServer
    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly Tempuri As XNamespace = "http://tempuri.org/"
    ReadOnly UserFields() As String = {"UserID", "ClientID", "RegionID", "ClientOrRegionName", "UserName", "UserType", "UserAbbr", "UserLevel", "UserEmail", "Active", "LastUpdatedOn", "Mobile", "ClientName"}
    ReadOnly ReportFields() As String = {"GuestName", "RoomNo", "CheckIn", "CheckOut", "DateOfCard", "Rating_LoginFirstAttempt", "Rating_CyberButlerInteraction", "Rating_BrowserExperince", "CreatedBy"}
    ReadOnly StoreLock As New Object
    Private DataFile As String
    Private StoreFile As String

    Sub Main(ByVal args() As String)
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Start(If(args.Length > 0, args(0), "http://127.0.0.1:8731/"),
              If(args.Length > 1, args(1), Path.Combine(folder, "HelpDeskData.xml")),
              If(args.Length > 2, args(2), Path.Combine(folder, "PELVIRIAStore.xml"))).Join()
    End Sub

    ''' <summary>Starts listening on prefix and returns the thread that serves the requests.</summary>
    Public Function Start(ByVal prefix As String, ByVal dataPath As String, ByVal storePath As String) As Threading.Thread
        DataFile = dataPath
        StoreFile = storePath
        Dim listener As New HttpListener
        listener.Prefixes.Add(prefix)
        listener.Start()
        Console.WriteLine("HelpDesk stand-in listening on " & prefix)
        Dim server As New Threading.Thread(Sub()
                                               Do
                                                   Dim context As HttpListenerContext = listener.GetContext()
                                                   Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(context))
                                               Loop
                                           End Sub)
        server.IsBackground = True
        server.Start()
        Return server
    End Function

    Private Sub Serve(ByVal context As HttpListenerContext)
        Dim request As HttpListenerRequest = context.Request
        Dim contentType As String = "text/html; charset=utf-8"
        Dim body As String
        If request.HttpMethod = "GET" AndAlso request.Url.AbsolutePath = "/ip" Then
            contentType = "text/plain"
            body = request.RemoteEndPoint.Address.ToString()
        ElseIf request.Url.AbsolutePath.EndsWith("/Reports/Login.aspx", StringComparison.OrdinalIgnoreCase) Then
            body = ReportPage(request)
        Else
            contentType = "text/xml; charset=utf-8"
            Dim envelope As XElement
            Try
                Dim operation As XElement = XElement.Load(request.InputStream).Element(Soap + "Body").Elements().First()
                Dim name As String = operation.Name.LocalName
                envelope = New XElement(Tempuri + (name & "Response"), New XElement(Tempuri + (name & "Result"), Answer(name, operation, XElement.Load(DataFile))))
            Catch ex As Exception
                context.Response.StatusCode = 500
                envelope = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))
            End Try
            body = New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", envelope)).ToString()
        End If
        Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(body)
        context.Response.ContentType = contentType
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>The content of the XxxResult element for one operation, or an exception whose
    ''' message becomes the fault string.</summary>
    Private Function Answer(ByVal name As String, ByVal operation As XElement, ByVal data As XElement) As Object
        Select Case name
            Case "LoadUser"
                Dim user As XElement = data.Elements("User").FirstOrDefault(Function(u) u.@UserName = Argument(operation, "UserName"))
                If user Is Nothing Then Throw New Exception("UDB011 - User name does not exist")
                If Not XmlConvert.ToBoolean(user.@Active) Then Throw New Exception("UDB011 - This user has been disabled. Please contact Admin")
                If user.@UserPassword <> Argument(operation, "Password") Then Return New XElement(Tempuri + "UserID", "")
                Return UserProperties(user, data).Elements()
            Case "GetVersion"
                Return data.@Version
            Case "CheckIPExists"
                Dim address As String = Argument(operation, "IPAddress").Trim()
                Return XmlConvert.ToString(data.Elements("AllowedIP").Any(Function(ip) ip.Value.Trim() = address))
            Case "LoadNations"
                Dim required As Boolean = XmlConvert.ToBoolean(Argument(operation, "ActiveStatusRequired"))
                Dim active As Boolean = XmlConvert.ToBoolean(Argument(operation, "IsActive"))
                Return From nation In data.Elements("Nation")
                       Where Not required OrElse XmlConvert.ToBoolean(nation.@Active) = active
                       Select New XElement(Tempuri + "NationProperties", From field In {"NationID", "Name", "Active"}
                                                                          Select New XElement(Tempuri + field, nation.Attribute(field).Value))
            Case "LoadUserNamesByClientID"
                Dim clientID As String = Argument(operation, "ClientID")
                Return From user In data.Elements("User") Where user.@ClientID = clientID Select UserProperties(user, data)
            Case "SavePELVIRIA"
                SyncLock StoreLock
                    Dim store As XElement = If(File.Exists(StoreFile), XElement.Load(StoreFile), New XElement("PELVIRIAStore"))
                    store.Add(New XElement("PELVIRIA", From field In operation.Element(Tempuri + "objPELVIRIA").Elements()
                                                       Select New XElement(field.Name.LocalName, field.Value)))
                    store.Save(StoreFile)
                End SyncLock
                Return "true"
        End Select
        Throw New Exception("The HelpDesk stand-in does not serve " & name)
    End Function

    Private Function Argument(ByVal operation As XElement, ByVal name As String) As String
        Return operation.Element(Tempuri + name).Value
    End Function

    Private Function UserProperties(ByVal user As XElement, ByVal data As XElement) As XElement
        Dim clientName As String = data.Elements("Client").First(Function(c) c.@ClientID = user.@ClientID).@ClientName
        Return New XElement(Tempuri + "UserProperties",
                            From field In UserFields
                            Let value = If(field = "ClientName" OrElse field = "ClientOrRegionName", clientName, user.Attribute(field)?.Value)
                            Where value IsNot Nothing
                            Select New XElement(Tempuri + field, value))
    End Function

    ''' <summary>The report site's login page; after a login of a user of the data, the PELVIRIA
    ''' records stored for that user's client.</summary>
    Private Function ReportPage(ByVal request As HttpListenerRequest) As String
        Dim message As String = ""
        If request.HttpMethod = "POST" Then
            Dim form As Specialized.NameValueCollection
            Using reader As New StreamReader(request.InputStream)
                form = Web.HttpUtility.ParseQueryString(reader.ReadToEnd())
            End Using
            Dim data As XElement = XElement.Load(DataFile)
            Dim user As XElement = data.Elements("User").FirstOrDefault(Function(u) u.@UserName = form("txtLoginID") AndAlso u.@UserPassword = form("txtPassword"))
            If user IsNot Nothing Then
                Dim records As IEnumerable(Of XElement) = If(File.Exists(StoreFile), XElement.Load(StoreFile).Elements(), Enumerable.Empty(Of XElement))
                Return New XElement("html", New XElement("body",
                    New XElement("h1", "PELVIRIA reports of " & data.Elements("Client").First(Function(c) c.@ClientID = user.@ClientID).@ClientName),
                    New XElement("table", New XAttribute("border", "1"),
                        New XElement("tr", From field In ReportFields Select New XElement("th", field)),
                        From record In records Where record.<ClientID>.Value = user.@ClientID
                        Select New XElement("tr", From field In ReportFields Select New XElement("td", record.Element(field)?.Value))))).ToString()
            End If
            message = "The user name or password is wrong."
        End If
        Return New XElement("html", New XElement("body",
            New XElement("form", New XAttribute("method", "post"),
                New XElement("p", message),
                New XElement("p", "User name ", New XElement("input", New XAttribute("id", "txtLoginID"), New XAttribute("name", "txtLoginID"))),
                New XElement("p", "Password ", New XElement("input", New XAttribute("id", "txtPassword"), New XAttribute("name", "txtPassword"), New XAttribute("type", "password"))),
                New XElement("input", New XAttribute("id", "btnLogin"), New XAttribute("name", "btnLogin"), New XAttribute("type", "submit"), New XAttribute("value", "Login"))))).ToString()
    End Function
End Module
