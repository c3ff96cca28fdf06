' Exposes remote SOAP operations as client methods on the partial proxy class, all routed through
' the SoapHttpClientProtocol base. Five operations take a session id and a software job container
' id and return nothing; four take a session id plus a properties object and return one string.
' Each operation comes in three call styles: a blocking method using Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and an event-based Async pair over InvokeAsync. The event-based style
' lazily fills a per-operation callback delegate field, whose private handler repackages
' InvokeCompletedEventArgs and raises that operation's Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the event-based SetSoftwareJob call; because that operation returns
    ''' nothing, only the error, cancelled flag and user state are forwarded, wrapped in a plain
    ''' AsyncCompletedEventArgs.
    ''' </summary>
    Private Sub OnSetSoftwareJobOperationCompleted(ByVal arg As Object)
        ' SetSoftwareJobCompletedEvent is the hidden backing field Visual Basic creates for the
        ' SetSoftwareJobCompleted event; when no handler is attached it is Nothing and the
        ' completion is dropped, including any error the call produced.
        If (Not (Me.SetSoftwareJobCompletedEvent) Is Nothing) Then
            ' The argument arrives typed as Object because it passes through a SendOrPostCallback;
            ' the protocol base class supplies an InvokeCompletedEventArgs here, so the cast
            ' matches what InvokeAsync posts.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler runs on the synchronization context captured when InvokeAsync started,
            ' so in a UI application subscribers run on the UI thread.
            RaiseEvent SetSoftwareJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped literal style: the two arguments become child elements of a request element named
    ''' after the method, in the given request namespace, and the empty first argument leaves the
    ''' SOAPAction unset.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SealAndActivateSoftwareJobContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String)
        ' Invoke serializes the array positionally against this method's parameters, so the
        ' session id must stay first; a SOAP fault from the server is thrown from this call as a
        ' SoapException, and IsNullable lets Nothing go out as a nil element instead of being
        ' omitted.
        Me.Invoke("SealAndActivateSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId})
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking; the callback fires when the response arrives,
    ''' asyncState is returned through IAsyncResult.AsyncState, and the returned IAsyncResult must
    ''' later be passed to EndSealAndActivateSoftwareJobContainer.
    ''' </summary>
    Public Function BeginSealAndActivateSoftwareJobContainer(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SealAndActivateSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the call begun by the matching Begin method finishes, and rethrows any
    ''' exception the call raised; there is no value to return.
    ''' </summary>
    Public Sub EndSealAndActivateSoftwareJobContainer(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as the user state, so the Completed event cannot
    ''' tell this call apart from other overlapping calls by state.
    ''' </summary>
    Public Overloads Sub SealAndActivateSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String)
        Me.SealAndActivateSoftwareJobContainerAsync(sessionId, softwareJobContainerId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The user state is handed back unchanged in the Completed event arguments, letting a caller
    ''' match completions to requests when several run at once.
    ''' </summary>
    Public Overloads Sub SealAndActivateSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal userState As Object)
        ' The delegate field is filled on first use and then reused, so repeated calls share one
        ' delegate instance pointing at the private completion handler.
        If (Me.SealAndActivateSoftwareJobContainerOperationCompleted Is Nothing) Then
            Me.SealAndActivateSoftwareJobContainerOperationCompleted = AddressOf Me.OnSealAndActivateSoftwareJobContainerOperationCompleted
        End If
        ' InvokeAsync returns at once; when the request ends, the base class calls the stored
        ' delegate, which leads to OnSealAndActivateSoftwareJobContainerOperationCompleted.
        Me.InvokeAsync("SealAndActivateSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId}, Me.SealAndActivateSoftwareJobContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base class's completion arguments into an AsyncCompletedEventArgs for
    ''' SealAndActivateSoftwareJobContainerCompleted, carrying the error, cancelled flag and user
    ''' state but no results.
    ''' </summary>
    Private Sub OnSealAndActivateSoftwareJobContainerOperationCompleted(ByVal arg As Object)
        If (Not (Me.SealAndActivateSoftwareJobContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SealAndActivateSoftwareJobContainerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same message shape as the other container operations; only the operation name string
    ''' differs, and it appears in the Invoke, BeginInvoke and InvokeAsync calls below, so a rename
    ''' must change all three together.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SealAndBuildSoftwareJobContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String)
        ' The operation name string must match the attribute-described method for Invoke to find
        ' the serialization metadata; the result array is discarded because the response carries
        ' no value.
        Me.Invoke("SealAndBuildSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId})
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of SealAndBuildSoftwareJobContainer; the callback may run on a thread-pool
    ''' thread, not the caller's thread.
    ''' </summary>
    Public Function BeginSealAndBuildSoftwareJobContainer(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SealAndBuildSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from BeginSealAndBuildSoftwareJobContainer; errors from the
    ''' request surface here, not in Begin.
    ''' </summary>
    Public Sub EndSealAndBuildSoftwareJobContainer(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Delegates to the three-argument overload with no user state.
    ''' </summary>
    Public Overloads Sub SealAndBuildSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String)
        Me.SealAndBuildSoftwareJobContainerAsync(sessionId, softwareJobContainerId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form; completion is reported only through
    ''' SealAndBuildSoftwareJobContainerCompleted, so a caller that attaches no handler never learns
    ''' of failure.
    ''' </summary>
    Public Overloads Sub SealAndBuildSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal userState As Object)
        If (Me.SealAndBuildSoftwareJobContainerOperationCompleted Is Nothing) Then
            Me.SealAndBuildSoftwareJobContainerOperationCompleted = AddressOf Me.OnSealAndBuildSoftwareJobContainerOperationCompleted
        End If
        ' Hands the shared delegate to InvokeAsync with the same argument order as the blocking
        ' call.
        Me.InvokeAsync("SealAndBuildSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId}, Me.SealAndBuildSoftwareJobContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards completion of SealAndBuildSoftwareJobContainer to its event subscribers.
    ''' </summary>
    Private Sub OnSealAndBuildSoftwareJobContainerOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field so the event arguments are built only when someone
        ' listens.
        If (Not (Me.SealAndBuildSoftwareJobContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SealAndBuildSoftwareJobContainerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ActivateSoftwareJobContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String)
        ' Values are matched to the wire elements by position, not by name: swapping the two array
        ' entries would send the container id as the session id.
        Me.Invoke("ActivateSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId})
    End Sub
    
    ''' <summary>
    ''' Asynchronous start of ActivateSoftwareJobContainer; asyncState is any caller object and is
    ''' not sent to the server.
    ''' </summary>
    Public Function BeginActivateSoftwareJobContainer(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ActivateSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the Begin call and surfaces any exception it raised.
    ''' </summary>
    Public Sub EndActivateSoftwareJobContainer(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub ActivateSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String)
        Me.ActivateSoftwareJobContainerAsync(sessionId, softwareJobContainerId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each call to this overload issues a separate request; nothing here prevents two activations
    ''' of the same container being in flight.
    ''' </summary>
    Public Overloads Sub ActivateSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal userState As Object)
        If (Me.ActivateSoftwareJobContainerOperationCompleted Is Nothing) Then
            Me.ActivateSoftwareJobContainerOperationCompleted = AddressOf Me.OnActivateSoftwareJobContainerOperationCompleted
        End If
        Me.InvokeAsync("ActivateSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId}, Me.ActivateSoftwareJobContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ActivateSoftwareJobContainerCompleted with the error, cancelled and state values from
    ''' the finished request.
    ''' </summary>
    Private Sub OnActivateSoftwareJobContainerOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateSoftwareJobContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateSoftwareJobContainerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Halting delivery is a request like the others; the proxy keeps no record of which containers
    ''' are halted.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub HaltDeliverySoftwareJobContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String)
        ' Any rule about which container states may be halted is enforced by the server, and a
        ' refusal comes back as a SOAP fault thrown here.
        Me.Invoke("HaltDeliverySoftwareJobContainer", New Object() {sessionId, softwareJobContainerId})
    End Sub
    
    Public Function BeginHaltDeliverySoftwareJobContainer(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of HaltDeliverySoftwareJobContainer; pair it with
        ' EndHaltDeliverySoftwareJobContainer.
        Return Me.BeginInvoke("HaltDeliverySoftwareJobContainer", New Object() {sessionId, softwareJobContainerId}, callback, asyncState)
    End Function
    
    Public Sub EndHaltDeliverySoftwareJobContainer(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub HaltDeliverySoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String)
        Me.HaltDeliverySoftwareJobContainerAsync(sessionId, softwareJobContainerId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily wires OnHaltDeliverySoftwareJobContainerOperationCompleted into the shared delegate
    ''' field before starting the request.
    ''' </summary>
    Public Overloads Sub HaltDeliverySoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal userState As Object)
        If (Me.HaltDeliverySoftwareJobContainerOperationCompleted Is Nothing) Then
            Me.HaltDeliverySoftwareJobContainerOperationCompleted = AddressOf Me.OnHaltDeliverySoftwareJobContainerOperationCompleted
        End If
        Me.InvokeAsync("HaltDeliverySoftwareJobContainer", New Object() {sessionId, softwareJobContainerId}, Me.HaltDeliverySoftwareJobContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Only failure or cancellation information is passed on, since halting returns no data.
    ''' </summary>
    Private Sub OnHaltDeliverySoftwareJobContainerOperationCompleted(ByVal arg As Object)
        If (Not (Me.HaltDeliverySoftwareJobContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent HaltDeliverySoftwareJobContainerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Counterpart to HaltDeliverySoftwareJobContainer, with identical parameters and binding.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ResumeDeliverySoftwareJobContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String)
        ' The proxy does not check that delivery was halted before resuming; it only forwards the
        ' two ids.
        Me.Invoke("ResumeDeliverySoftwareJobContainer", New Object() {sessionId, softwareJobContainerId})
    End Sub
    
    ''' <summary>
    ''' Non-blocking resume; the IAsyncResult identifies this request to
    ''' EndResumeDeliverySoftwareJobContainer.
    ''' </summary>
    Public Function BeginResumeDeliverySoftwareJobContainer(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ResumeDeliverySoftwareJobContainer", New Object() {sessionId, softwareJobContainerId}, callback, asyncState)
    End Function
    
    Public Sub EndResumeDeliverySoftwareJobContainer(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub ResumeDeliverySoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String)
        Me.ResumeDeliverySoftwareJobContainerAsync(sessionId, softwareJobContainerId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the resume request; its outcome arrives only through
    ''' ResumeDeliverySoftwareJobContainerCompleted.
    ''' </summary>
    Public Overloads Sub ResumeDeliverySoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal userState As Object)
        If (Me.ResumeDeliverySoftwareJobContainerOperationCompleted Is Nothing) Then
            Me.ResumeDeliverySoftwareJobContainerOperationCompleted = AddressOf Me.OnResumeDeliverySoftwareJobContainerOperationCompleted
        End If
        Me.InvokeAsync("ResumeDeliverySoftwareJobContainer", New Object() {sessionId, softwareJobContainerId}, Me.ResumeDeliverySoftwareJobContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' When the request was cancelled, the Cancelled flag on the forwarded arguments is set, and
    ''' subscribers should check it and Error before assuming success.
    ''' </summary>
    Private Sub OnResumeDeliverySoftwareJobContainerOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResumeDeliverySoftwareJobContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ResumeDeliverySoftwareJobContainerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the container operations, this one returns a value: the response element named
    ''' CreateSoftwarePackageGroupReturn is deserialized into a string, and nil becomes Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroup As CreateSoftwarePackageGroupProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateSoftwarePackageGroupReturn", IsNullable:=true)> String
        ' Invoke returns one array entry per return value and out parameter; with a single string
        ' return the array has one element.
        Dim results() As Object = Me.Invoke("CreateSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroup})
        ' For example, a response whose return element holds "g1" yields results = {"g1"}, and
        ' "g1" is returned.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The properties object is serialized when the request is sent, so changes made to it after
    ''' this call may or may not be reflected.
    ''' </summary>
    Public Function BeginCreateSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroup As CreateSoftwarePackageGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroup}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke gives the same one-element array as the blocking call, and element 0 is the
    ''' returned string.
    ''' </summary>
    Public Function EndCreateSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroup As CreateSoftwarePackageGroupProperties)
        Me.CreateSoftwarePackageGroupAsync(sessionId, softwarePackageGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request; the returned string is delivered through
    ''' CreateSoftwarePackageGroupCompleted, not as a return value.
    ''' </summary>
    Public Overloads Sub CreateSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroup As CreateSoftwarePackageGroupProperties, ByVal userState As Object)
        If (Me.CreateSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackageGroupOperationCompleted = AddressOf Me.OnCreateSoftwarePackageGroupOperationCompleted
        End If
        Me.InvokeAsync("CreateSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroup}, Me.CreateSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the container handlers, this passes invokeArgs.Results into a dedicated
            ' event-arguments type so subscribers can read the string the server returned.
            RaiseEvent CreateSoftwarePackageGroupCompleted(Me, New CreateSoftwarePackageGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same pattern as CreateSoftwarePackageGroup, but with the catalog properties type and its own
    ''' return element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateCatalogSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal catalogSoftwarePackageGroup As CreateCatalogSoftwarePackageGroupProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateCatalogSoftwarePackageGroupReturn", IsNullable:=true)> String
        ' The second array slot must hold a CreateCatalogSoftwarePackageGroupProperties, matching
        ' the declared parameter the serializer uses.
        Dim results() As Object = Me.Invoke("CreateCatalogSoftwarePackageGroup", New Object() {sessionId, catalogSoftwarePackageGroup})
        ' A nil return element produces Nothing, which the cast to String passes through
        ' unchanged.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Begin form; the matching End method extracts the string.
    ''' </summary>
    Public Function BeginCreateCatalogSoftwarePackageGroup(ByVal sessionId As String, ByVal catalogSoftwarePackageGroup As CreateCatalogSoftwarePackageGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateCatalogSoftwarePackageGroup", New Object() {sessionId, catalogSoftwarePackageGroup}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns element 0 of the result array, the string the server sent.
    ''' </summary>
    Public Function EndCreateCatalogSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateCatalogSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal catalogSoftwarePackageGroup As CreateCatalogSoftwarePackageGroupProperties)
        Me.CreateCatalogSoftwarePackageGroupAsync(sessionId, catalogSoftwarePackageGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form; the result string arrives in
    ''' CreateCatalogSoftwarePackageGroupCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub CreateCatalogSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal catalogSoftwarePackageGroup As CreateCatalogSoftwarePackageGroupProperties, ByVal userState As Object)
        If (Me.CreateCatalogSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.CreateCatalogSoftwarePackageGroupOperationCompleted = AddressOf Me.OnCreateCatalogSoftwarePackageGroupOperationCompleted
        End If
        Me.InvokeAsync("CreateCatalogSoftwarePackageGroup", New Object() {sessionId, catalogSoftwarePackageGroup}, Me.CreateCatalogSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateCatalogSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateCatalogSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the one-element result array from which the event arguments expose
            ' the string.
            RaiseEvent CreateCatalogSoftwarePackageGroupCompleted(Me, New CreateCatalogSoftwarePackageGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Creates a patch rollup from a CreatePatchRollupProperties object and returns the string in
    ''' CreatePatchRollupReturn.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreatePatchRollup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal patchRollup As CreatePatchRollupProperties) As <System.Xml.Serialization.XmlElementAttribute("CreatePatchRollupReturn", IsNullable:=true)> String
        ' A SOAP fault is thrown here before any result is read, so results(0) is reached only on
        ' success.
        Dim results() As Object = Me.Invoke("CreatePatchRollup", New Object() {sessionId, patchRollup})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking form; errors surface from EndCreatePatchRollup.
    ''' </summary>
    Public Function BeginCreatePatchRollup(ByVal sessionId As String, ByVal patchRollup As CreatePatchRollupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreatePatchRollup", New Object() {sessionId, patchRollup}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks if the request is still running, then returns its single string result.
    ''' </summary>
    Public Function EndCreatePatchRollup(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreatePatchRollupAsync(ByVal sessionId As String, ByVal patchRollup As CreatePatchRollupProperties)
        Me.CreatePatchRollupAsync(sessionId, patchRollup, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily wires OnCreatePatchRollupOperationCompleted and starts the request with the caller's
    ''' user state.
    ''' </summary>
    Public Overloads Sub CreatePatchRollupAsync(ByVal sessionId As String, ByVal patchRollup As CreatePatchRollupProperties, ByVal userState As Object)
        If (Me.CreatePatchRollupOperationCompleted Is Nothing) Then
            Me.CreatePatchRollupOperationCompleted = AddressOf Me.OnCreatePatchRollupOperationCompleted
        End If
        Me.InvokeAsync("CreatePatchRollup", New Object() {sessionId, patchRollup}, Me.CreatePatchRollupOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreatePatchRollupOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreatePatchRollupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the result array along with error, cancelled and state to the
            ' CreatePatchRollupCompleted subscribers.
            RaiseEvent CreatePatchRollupCompleted(Me, New CreatePatchRollupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Last of the four string-returning operations; its return element is
    ''' CreateSoftwarePackageProcedureGroupReturn.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackageProcedureGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroup As CreateSoftwarePackageProcedureGroupProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateSoftwarePackageProcedureGroupReturn", IsNullable:=true)> String
        ' Argument order follows the parameters: session id, then the procedure group properties.
        Dim results() As Object = Me.Invoke("CreateSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroup})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateSoftwarePackageProcedureGroup(ByVal sessionId As String, ByVal softwarePackageProcedureGroup As CreateSoftwarePackageProcedureGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroup}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes element 0 of the array from EndInvoke as the returned string.
    ''' </summary>
    Public Function EndCreateSoftwarePackageProcedureGroup(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroup As CreateSoftwarePackageProcedureGroupProperties)
        Me.CreateSoftwarePackageProcedureGroupAsync(sessionId, softwarePackageProcedureGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' The user state lets a caller running several procedure group creations match each Completed
    ''' event to its request.
    ''' </summary>
    Public Overloads Sub CreateSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroup As CreateSoftwarePackageProcedureGroupProperties, ByVal userState As Object)
        If (Me.CreateSoftwarePackageProcedureGroupOperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackageProcedureGroupOperationCompleted = AddressOf Me.OnCreateSoftwarePackageProcedureGroupOperationCompleted
        End If
        Me.InvokeAsync("CreateSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroup}, Me.CreateSoftwarePackageProcedureGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwarePackageProcedureGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePackageProcedureGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the result array to CreateSoftwarePackageProcedureGroupCompletedEventArgs so
            ' handlers can read the returned string.
            RaiseEvent CreateSoftwarePackageProcedureGroupCompleted(Me, New CreateSoftwarePackageProcedureGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
