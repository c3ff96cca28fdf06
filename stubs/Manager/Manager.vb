' A stand-in for the management server's SOAP web service, not part of the program: it listens
' on 127.0.0.1, answers the SOAP 1.1 calls of DSMWebServiceAPIService, keeps the sessions and
' the SSPI token exchange and leaves everything else to the store.

Public Class Manager
    Implements IDisposable

    Private Const Path As String = "/UDSM_R11_WebService/mod_gsoap.dll"
    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const EndedSession As String = "unknown or ended session"
    Private Const TokenRefused As String = "token refused"
    Private Shared ReadOnly NtlmSignature As Byte() = Text.Encoding.ASCII.GetBytes("NTLMSSP" & vbNullChar)
    ' The flags of GetInstalledComponents and 2 (is<key>Installed) and the components they name.
    Private Shared ReadOnly Flags As New Dictionary(Of String, DsmComponents) From {
        {"AM", DsmComponents.ASSETMANAGER}, {"SD", DsmComponents.SOFTWAREDELIVERY}, {"RC", DsmComponents.REMOTECONTROL},
        {"SDESK", DsmComponents.SERVICEDESK}, {"AC", DsmComponents.ASSETCOLLECTOR}}

    Private ReadOnly Sessions As New Dictionary(Of String, Session)
    Private ReadOnly Store As New Store()
    Private ReadOnly Random As New Random()
    Private Listener As HttpListener
    Private UrlValue As String

    Private Class Session
        Public LoggedIn As Boolean
        Public ReadOnly Challenges As New Dictionary(Of CompRequiresAuthentication, Byte())
        Public ReadOnly Authenticated As New List(Of CompRequiresAuthentication)
    End Class

    Public ReadOnly Property InstalledComponents As New List(Of DsmComponents) From {DsmComponents.SOFTWAREDELIVERY}

    ' WSAuthenticate for a component listed here faults "token refused".
    Public ReadOnly Property RefusedComponents As New List(Of CompRequiresAuthentication)

    ' WSAuthenticate for a component listed here answers bAuthorized False.
    Public ReadOnly Property UnauthorizedComponents As New List(Of CompRequiresAuthentication)

    Public ReadOnly Property Url As String
        Get
            Return UrlValue
        End Get
    End Property

    ' Port 0 takes a free port.
    Public Sub Start(ByVal port As Integer)
        If port = 0 Then
            Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            port = CType(probe.LocalEndpoint, IPEndPoint).Port
            probe.Stop()
        End If
        Listener = New HttpListener()
        Listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        Listener.Start()
        UrlValue = "http://127.0.0.1:" & port & Path
        Dim worker As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub [Stop]()
        If Listener IsNot Nothing Then Listener.Close()
        Listener = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
    End Sub

    Public Function AuthenticatedComponents(ByVal sessionId As String) As List(Of CompRequiresAuthentication)
        SyncLock Sessions
            Dim session As Session = Nothing
            If Sessions.TryGetValue(If(sessionId, ""), session) Then Return New List(Of CompRequiresAuthentication)(session.Authenticated)
            Return New List(Of CompRequiresAuthentication)
        End SyncLock
    End Function

    Public ReadOnly Property OpenSessionCount As Integer
        Get
            SyncLock Sessions
                Return Sessions.Count
            End SyncLock
        End Get
    End Property

    Public Function IsSessionOpen(ByVal sessionId As String) As Boolean
        SyncLock Sessions
            Return Sessions.ContainsKey(If(sessionId, ""))
        End SyncLock
    End Function

    Private Sub Serve()
        Dim listening = Listener
        Do
            Dim context As HttpListenerContext
            Try
                context = listening.GetContext()
            Catch
                Return
            End Try
            Dim body As Byte()
            Try
                body = Envelope(Sub(writer) Answer(context.Request, writer))
                context.Response.StatusCode = 200
            Catch ex As Exception
                ' Unwraps what the serializer wrapped.
                Dim cause = If(TypeOf ex Is InvalidOperationException AndAlso ex.InnerException IsNot Nothing, ex.InnerException, ex)
                body = Envelope(Sub(writer)
                                    writer.WriteStartElement("soap", "Fault", SoapNamespace)
                                    writer.WriteElementString("faultcode", If(TypeOf cause Is Fault, "soap:Client", "soap:Server"))
                                    writer.WriteElementString("faultstring", cause.Message)
                                    ' A fault with no detail reads as a header fault (SoapHeaderException).
                                    writer.WriteElementString("detail", "")
                                    writer.WriteEndElement()
                                End Sub)
                context.Response.StatusCode = 500
            End Try
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.ContentLength64 = body.Length
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    Private Shared Function Envelope(ByVal write As Action(Of XmlWriter)) As Byte()
        Using buffer As New IO.MemoryStream()
            Using writer = XmlWriter.Create(buffer, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
                writer.WriteStartElement("soap", "Envelope", SoapNamespace)
                writer.WriteStartElement("soap", "Body", SoapNamespace)
                write(writer)
                writer.WriteEndElement()
                writer.WriteEndElement()
            End Using
            Return buffer.ToArray()
        End Using
    End Function

    ' Reads the call in the request's SOAP body and writes its reply.
    Private Sub Answer(ByVal request As HttpListenerRequest, ByVal writer As XmlWriter)
        If request.HttpMethod <> "POST" OrElse request.Url.AbsolutePath <> Path Then Throw New Fault("unknown operation")
        Using reader = XmlReader.Create(request.InputStream)
            reader.MoveToContent()
            reader.ReadStartElement("Envelope", SoapNamespace)
            reader.MoveToContent()
            If reader.IsStartElement("Header", SoapNamespace) Then reader.Skip()
            reader.ReadStartElement("Body", SoapNamespace)
            reader.MoveToContent()
            Dim op = Operation.Named(reader.LocalName)
            Dim sent = op.Read(reader)
            Dim reply = op.EmptyReply()
            SyncLock Sessions
                Answer(op, sent, reply)
            End SyncLock
            op.Write(writer, reply)
        End Using
    End Sub

    Private Sub Answer(ByVal op As Operation, ByVal sent As Dictionary(Of String, Object), ByVal reply As Dictionary(Of String, Object))
        If op.Name.StartsWith("Login") Then
            If String.IsNullOrEmpty(CStr(sent("userName"))) Then Throw New Fault("no user name")
            op.Put(reply, op.ResultName, OpenSession(True))
        ElseIf op.Name.StartsWith("WSChallenge") Then
            Dim sessionId = CStr(sent("sessionId"))
            If String.IsNullOrEmpty(sessionId) Then sessionId = OpenSession(False)
            ' Only the 12-byte NTLMSSP header with message type 1 is checked, and the rest of the
            ' negotiate token is ignored. A real NTLM negotiate message also carries flags and
            ' fields that the server reads.
            Token(sent("negotiateData"), 1)
            Dim challenge(7) As Byte
            Random.NextBytes(challenge)
            SessionFor(sessionId).Challenges(CType(sent("compRequiresAuthentication"), CompRequiresAuthentication)) = challenge
            ' This challenge token is just the NTLMSSP signature, type 2 and eight random bytes,
            ' so the challenge sits at byte 12. In a standard NTLM challenge message it sits at
            ' byte 24, after the target-name fields and the negotiate flags.
            Dim answer = Convert.ToBase64String(NtlmSignature.Concat(New Byte() {2, 0, 0, 0}).Concat(challenge).ToArray())
            op.Put(reply, "sessionId", sessionId)
            op.Put(reply, "authenticationData", answer)
            op.Put(reply, op.ResultName, answer.Length)
        ElseIf op.Name = "WSAuthenticate" Then
            Dim session = SessionFor(CStr(sent("sessionId")))
            Dim component = CType(sent("compRequiresAuthentication"), CompRequiresAuthentication)
            Dim given = Token(sent("authenticationData"), 3)
            Dim challenge As Byte() = Nothing
            ' Authentication passes here when the first eight bytes after the type 3 header repeat
            ' the challenge. A standard NTLM authenticate message carries responses computed from
            ' the challenge and a password hash, not the challenge itself, so a token from real
            ' SSPI would be refused here.
            If RefusedComponents.Contains(component) OrElse Not session.Challenges.TryGetValue(component, challenge) OrElse
               given.Length < 8 OrElse Not given.Take(8).SequenceEqual(challenge) Then Throw New Fault(TokenRefused)
            session.Challenges.Remove(component)
            Dim authorized = Not UnauthorizedComponents.Contains(component)
            If authorized Then session.Authenticated.Add(component)
            If authorized AndAlso component = CompRequiresAuthentication.COREQUIRESAUTHENTICATION Then session.LoggedIn = True
            op.Put(reply, "bAuthorized", authorized)
        Else
            Dim sessionId = CStr(sent(op.RequestMembers(0).MemberName))
            Dim session = SessionFor(sessionId)
            If op.Name = "Logout" Then
                Sessions.Remove(sessionId)
            ElseIf Not session.LoggedIn Then
                Throw New Fault(EndedSession)
            ElseIf op.Name.StartsWith("GetInstalledComponents") Then
                Installed(op, sent, reply)
            Else
                Store.Answer(op, sent, reply)
            End If
        End If
    End Sub

    Private Function OpenSession(ByVal loggedIn As Boolean) As String
        Dim sessionId = Guid.NewGuid().ToString()
        Sessions.Add(sessionId, New Session With {.LoggedIn = loggedIn})
        Return sessionId
    End Function

    Private Function SessionFor(ByVal sessionId As String) As Session
        Dim session As Session = Nothing
        If Not Sessions.TryGetValue(If(sessionId, ""), session) Then Throw New Fault(EndedSession)
        Return session
    End Function

    ' The bytes after the header of an NTLMSSP token of the given message type (base64, or
    ' AuthenticationData holding it); faults "token refused" on anything else.
    Private Shared Function Token(ByVal data As Object, ByVal messageType As Byte) As Byte()
        If TypeOf data Is AuthenticationData Then data = CType(data, AuthenticationData).authenticationData
        Dim bytes As Byte()
        Try
            bytes = Convert.FromBase64String(If(CStr(data), ""))
        Catch ex As FormatException
            Throw New Fault(TokenRefused)
        End Try
        Dim header = NtlmSignature.Concat(New Byte() {messageType, 0, 0, 0})
        If bytes.Length < 12 OrElse Not bytes.Take(12).SequenceEqual(header) Then Throw New Fault(TokenRefused)
        Return bytes.Skip(12).ToArray()
    End Function

    ' GetInstalledComponents, 2 and 3: installed are the components in InstalledComponents.
    Private Sub Installed(ByVal op As Operation, ByVal sent As Dictionary(Of String, Object), ByVal reply As Dictionary(Of String, Object))
        Dim result = reply(op.ResultName)
        If TypeOf result Is ComponentStatus() Then
            Dim asked = If(sent.Values.OfType(Of DsmComponents()).FirstOrDefault(), New DsmComponents() {})
            reply(op.ResultName) = asked.Select(Function(c) New ComponentStatus With {
                .component = c,
                .status = If(InstalledComponents.Contains(c), DsmComponentStatus.INSTALLED, DsmComponentStatus.NOTINSTALLED)}).ToArray()
        ElseIf result IsNot Nothing Then
            For Each flag In Flags
                Dim p = result.GetType().GetProperty("is" & flag.Key & "Installed")
                If p IsNot Nothing Then p.SetValue(result, InstalledComponents.Contains(flag.Value))
            Next
        End If
    End Sub

End Class
