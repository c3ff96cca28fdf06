' Client-side calls to the distribution-container operations of a SOAP web service, each offered
' in three forms that send the same named request: a blocking call, a Begin/End pair on the
' IAsyncResult pattern, and a pair of event-based Async overloads. Each form packs its arguments
' into an Object array in parameter order and hands it, with the operation name, to Invoke,
' BeginInvoke or InvokeAsync inherited from SoapHttpClientProtocol, which use the SOAP and XML
' attributes on the blocking method of that name to build the message. For the event-based form, a
' per-operation callback field is filled on first use, and the matching private On...Completed
' handler turns the framework's InvokeCompletedEventArgs into the public Completed event, only
' when a handler is attached. The two job-container operations return a string array of order ids
' taken from the first result element; the others return nothing.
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
    ''' Completion callback for the event-based
    ''' AddDeregisterSoftwarePolicyOrdersToDistributionContainer call; InvokeAsync runs it through
    ''' the AsyncOperation captured when the call started, so a call begun on a UI thread raises its
    ''' event back on that thread.
    ''' </summary>
    Private Sub OnAddDeregisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted(ByVal arg As Object)
        ' In Visual Basic an event's hidden ...Event field holds its delegate list, so Nothing
        ' here means no handler is attached and the outcome is dropped without building event
        ' args.
        If (Not (Me.AddDeregisterSoftwarePolicyOrdersToDistributionContainerCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync hands the callback it was given an
            ' InvokeCompletedEventArgs describing the finished call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler sees
            ' the same userState object that was passed to the Async overload and can match
            ' replies to requests.
            RaiseEvent AddDeregisterSoftwarePolicyOrdersToDistributionContainerCompleted(Me, New AddDeregisterSoftwarePolicyOrdersToDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddRegisterSoftwareJobContainerOrdersToDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerOrder", IsNullable:=false)> ByVal softwareJobContainerOrders() As SoftwareJobContainerOrder) As <System.Xml.Serialization.XmlArrayAttribute("orderIds", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> String()
        ' Invoke finds the SOAP metadata by this exact method name, serializes the three values
        ' positionally into one wrapped request element, blocks until the reply arrives, and
        ' throws a SoapException when the service answers with a fault; renaming the method or
        ' reordering the array breaks the mapping.
        Dim results() As Object = Me.Invoke("AddRegisterSoftwareJobContainerOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwareJobContainerOrders})
        ' The results array holds the return value first, then any out values; this operation has
        ' only the orderIds array, so index 0 is the whole answer, and a nil or missing orderIds
        ' element comes back as Nothing rather than an empty array.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginAddRegisterSoftwareJobContainerOrdersToDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwareJobContainerOrders() As SoftwareJobContainerOrder, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once; the callback runs when the reply arrives, and asyncState is available
        ' afterwards through IAsyncResult.AsyncState. The same name string ties this call to the
        ' attributes on the blocking method.
        Return Me.BeginInvoke("AddRegisterSoftwareJobContainerOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwareJobContainerOrders}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddRegisterSoftwareJobContainerOrdersToDistributionContainer(ByVal asyncResult As System.IAsyncResult) As String()
        ' EndInvoke waits if the reply has not yet arrived and rethrows any fault or transport
        ' error here, so errors from the Begin call surface only in this method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as the blocking call: element 0 is the orderIds array, each item read from a
        ' stringElements child.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddRegisterSoftwareJobContainerOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwareJobContainerOrders() As SoftwareJobContainerOrder)
        ' Convenience overload that passes Nothing as userState, so the completion event carries
        ' no caller token to tell concurrent calls apart.
        Me.AddRegisterSoftwareJobContainerOrdersToDistributionContainerAsync(sessionId, distributionContainerId, softwareJobContainerOrders, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddRegisterSoftwareJobContainerOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwareJobContainerOrders() As SoftwareJobContainerOrder, ByVal userState As Object)
        ' The completion delegate is created on the first event-based call and the same instance
        ' is reused by every later call on this proxy.
        If (Me.AddRegisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted Is Nothing) Then
            Me.AddRegisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted = AddressOf Me.OnAddRegisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted
        End If
        ' InvokeAsync returns immediately; errors are not thrown here but delivered through the
        ' Error property of the Completed event, and a non-Nothing userState is also the key that
        ' CancelAsync takes to cancel this call.
        Me.InvokeAsync("AddRegisterSoftwareJobContainerOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwareJobContainerOrders}, Me.AddRegisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the event-based
    ''' AddRegisterSoftwareJobContainerOrdersToDistributionContainer call, reached only through the
    ''' delegate stored in the matching OperationCompleted field.
    ''' </summary>
    Private Sub OnAddRegisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted(ByVal arg As Object)
        ' With no subscriber the reply, including any error it carries, is silently discarded.
        If (Not (Me.AddRegisterSoftwareJobContainerOrdersToDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args class receives the raw Results array, from which the order ids of
            ' this operation are read, together with the error, cancellation flag and caller
            ' state.
            RaiseEvent AddRegisterSoftwareJobContainerOrdersToDistributionContainerCompleted(Me, New AddRegisterSoftwareJobContainerOrdersToDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddDeregisterSoftwareJobContainerOrdersToDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerOrder", IsNullable:=false)> ByVal softwareJobContainerOrders() As SoftwareJobContainerOrder) As <System.Xml.Serialization.XmlArrayAttribute("orderIds", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> String()
        ' Same request shape as the register variant above (session id, container id, then the
        ' orders array), sent under the deregister operation name; an orders array of Nothing is
        ' written as a nil element because of IsNullable on the array.
        Dim results() As Object = Me.Invoke("AddDeregisterSoftwareJobContainerOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwareJobContainerOrders})
        ' A successful reply yields the orderIds array at index 0; a fault has already been thrown
        ' by Invoke before this line runs.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginAddDeregisterSoftwareJobContainerOrdersToDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwareJobContainerOrders() As SoftwareJobContainerOrder, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must list the values in the blocking method's parameter order, since
        ' BeginInvoke matches them positionally to its serialization metadata.
        Return Me.BeginInvoke("AddDeregisterSoftwareJobContainerOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwareJobContainerOrders}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddDeregisterSoftwareJobContainerOrdersToDistributionContainer(ByVal asyncResult As System.IAsyncResult) As String()
        ' Blocks until the call behind asyncResult completes and rethrows its error, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the first result element, the deregister orderIds array, back to a string array.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddDeregisterSoftwareJobContainerOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwareJobContainerOrders() As SoftwareJobContainerOrder)
        ' Forwards to the four-argument overload with Nothing as userState.
        Me.AddDeregisterSoftwareJobContainerOrdersToDistributionContainerAsync(sessionId, distributionContainerId, softwareJobContainerOrders, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddDeregisterSoftwareJobContainerOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwareJobContainerOrders() As SoftwareJobContainerOrder, ByVal userState As Object)
        ' Lazily binds the completion delegate once and keeps it for later deregister calls.
        If (Me.AddDeregisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted Is Nothing) Then
            Me.AddDeregisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted = AddressOf Me.OnAddDeregisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted
        End If
        ' Starts the deregister request in the background; the outcome arrives later through
        ' OnAddDeregisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted.
        Me.InvokeAsync("AddDeregisterSoftwareJobContainerOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwareJobContainerOrders}, Me.AddDeregisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the deregister Completed event with the framework's result data when a handler is
    ''' attached.
    ''' </summary>
    Private Sub OnAddDeregisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted(ByVal arg As Object)
        ' Checking the hidden event field avoids building event args when nobody listens.
        If (Not (Me.AddDeregisterSoftwareJobContainerOrdersToDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are passed along so the typed args can expose the returned order ids.
            RaiseEvent AddDeregisterSoftwareJobContainerOrdersToDistributionContainerCompleted(Me, New AddDeregisterSoftwareJobContainerOrdersToDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setDistributionContainerProperties As SetDistributionContainerProperties)
        ' No return value is expected, so the results array from Invoke is ignored; a fault from
        ' the service still surfaces as an exception.
        Me.Invoke("SetDistributionContainer", New Object() {sessionId, distributionContainerId, setDistributionContainerProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal setDistributionContainerProperties As SetDistributionContainerProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the session id, container id and properties object as three children of the
        ' wrapped request; a Nothing properties object is written as a nil element.
        Return Me.BeginInvoke("SetDistributionContainer", New Object() {sessionId, distributionContainerId, setDistributionContainerProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetDistributionContainer(ByVal asyncResult As System.IAsyncResult)
        ' Called only to finish the call and rethrow any error, since the operation produces no
        ' data.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal setDistributionContainerProperties As SetDistributionContainerProperties)
        ' Forwards with Nothing as userState.
        Me.SetDistributionContainerAsync(sessionId, distributionContainerId, setDistributionContainerProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal setDistributionContainerProperties As SetDistributionContainerProperties, ByVal userState As Object)
        ' Creates the completion delegate on first use only.
        If (Me.SetDistributionContainerOperationCompleted Is Nothing) Then
            Me.SetDistributionContainerOperationCompleted = AddressOf Me.OnSetDistributionContainerOperationCompleted
        End If
        ' The properties object is serialized when the request is built, so changes the caller
        ' makes to it after this point may not be reflected in the request.
        Me.InvokeAsync("SetDistributionContainer", New Object() {sessionId, distributionContainerId, setDistributionContainerProperties}, Me.SetDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for SetDistributionContainer; the reply carries no data to forward.
    ''' </summary>
    Private Sub OnSetDistributionContainerOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.SetDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Uses the plain AsyncCompletedEventArgs because the operation returns nothing, so
            ' Results from the framework are dropped.
            RaiseEvent SetDistributionContainerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteDistributionContainers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal distributionContainerIds() As String)
        ' Each id becomes a stringElements child of a distributionContainerIds element; for
        ' example ids {"a", "b"} produce two stringElements children, while Nothing produces a nil
        ' distributionContainerIds element.
        Me.Invoke("DeleteDistributionContainers", New Object() {sessionId, distributionContainerIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteDistributionContainers(ByVal sessionId As String, ByVal distributionContainerIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two-value argument array as the blocking call, sent without waiting.
        Return Me.BeginInvoke("DeleteDistributionContainers", New Object() {sessionId, distributionContainerIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteDistributionContainers(ByVal asyncResult As System.IAsyncResult)
        ' Completes the delete and rethrows any fault; there is no result to read.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDistributionContainersAsync(ByVal sessionId As String, ByVal distributionContainerIds() As String)
        ' Forwards with Nothing as userState.
        Me.DeleteDistributionContainersAsync(sessionId, distributionContainerIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDistributionContainersAsync(ByVal sessionId As String, ByVal distributionContainerIds() As String, ByVal userState As Object)
        ' The delete completion delegate is built once and reused.
        If (Me.DeleteDistributionContainersOperationCompleted Is Nothing) Then
            Me.DeleteDistributionContainersOperationCompleted = AddressOf Me.OnDeleteDistributionContainersOperationCompleted
        End If
        ' Background delete; any error is reported through the Completed event's Error property
        ' instead of being thrown.
        Me.InvokeAsync("DeleteDistributionContainers", New Object() {sessionId, distributionContainerIds}, Me.DeleteDistributionContainersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for DeleteDistributionContainers.
    ''' </summary>
    Private Sub OnDeleteDistributionContainersOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, an error from the delete goes unreported.
        If (Not (Me.DeleteDistributionContainersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only error, cancellation and user state are forwarded, because the delete returns no
            ' data.
            RaiseEvent DeleteDistributionContainersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub HaltDeliveryDistributionContainers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal distributionContainerIds() As String)
        ' Uses the same request layout as the delete operation: a session id and an id array whose
        ' items are written as stringElements.
        Me.Invoke("HaltDeliveryDistributionContainers", New Object() {sessionId, distributionContainerIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginHaltDeliveryDistributionContainers(ByVal sessionId As String, ByVal distributionContainerIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the halt request without blocking; pair it with
        ' EndHaltDeliveryDistributionContainers to learn whether it succeeded.
        Return Me.BeginInvoke("HaltDeliveryDistributionContainers", New Object() {sessionId, distributionContainerIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndHaltDeliveryDistributionContainers(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault raised by the halt call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub HaltDeliveryDistributionContainersAsync(ByVal sessionId As String, ByVal distributionContainerIds() As String)
        ' Forwards with Nothing as userState.
        Me.HaltDeliveryDistributionContainersAsync(sessionId, distributionContainerIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub HaltDeliveryDistributionContainersAsync(ByVal sessionId As String, ByVal distributionContainerIds() As String, ByVal userState As Object)
        ' Creates the halt completion delegate on first use.
        If (Me.HaltDeliveryDistributionContainersOperationCompleted Is Nothing) Then
            Me.HaltDeliveryDistributionContainersOperationCompleted = AddressOf Me.OnHaltDeliveryDistributionContainersOperationCompleted
        End If
        ' Background halt; completion arrives through
        ' OnHaltDeliveryDistributionContainersOperationCompleted.
        Me.InvokeAsync("HaltDeliveryDistributionContainers", New Object() {sessionId, distributionContainerIds}, Me.HaltDeliveryDistributionContainersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the halt operation.
    ''' </summary>
    Private Sub OnHaltDeliveryDistributionContainersOperationCompleted(ByVal arg As Object)
        ' No event is raised when no handler is attached.
        If (Not (Me.HaltDeliveryDistributionContainersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain completion args, since the halt returns nothing.
            RaiseEvent HaltDeliveryDistributionContainersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ResumeDeliveryDistributionContainers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("deliveryDistributionContainerProperties", IsNullable:=false)> ByVal arrayOfDeliveryDistributionContainerProperties() As DeliveryDistributionContainerProperties)
        ' Unlike halt, resume takes property objects instead of plain ids; each array item is
        ' written as a deliveryDistributionContainerProperties element.
        Me.Invoke("ResumeDeliveryDistributionContainers", New Object() {sessionId, arrayOfDeliveryDistributionContainerProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginResumeDeliveryDistributionContainers(ByVal sessionId As String, ByVal arrayOfDeliveryDistributionContainerProperties() As DeliveryDistributionContainerProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the property array in the background under the resume operation name.
        Return Me.BeginInvoke("ResumeDeliveryDistributionContainers", New Object() {sessionId, arrayOfDeliveryDistributionContainerProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndResumeDeliveryDistributionContainers(ByVal asyncResult As System.IAsyncResult)
        ' Finishes the resume call and rethrows any error it produced.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResumeDeliveryDistributionContainersAsync(ByVal sessionId As String, ByVal arrayOfDeliveryDistributionContainerProperties() As DeliveryDistributionContainerProperties)
        ' Forwards with Nothing as userState.
        Me.ResumeDeliveryDistributionContainersAsync(sessionId, arrayOfDeliveryDistributionContainerProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResumeDeliveryDistributionContainersAsync(ByVal sessionId As String, ByVal arrayOfDeliveryDistributionContainerProperties() As DeliveryDistributionContainerProperties, ByVal userState As Object)
        ' Creates the resume completion delegate once.
        If (Me.ResumeDeliveryDistributionContainersOperationCompleted Is Nothing) Then
            Me.ResumeDeliveryDistributionContainersOperationCompleted = AddressOf Me.OnResumeDeliveryDistributionContainersOperationCompleted
        End If
        ' Background resume; the outcome is reported through
        ' ResumeDeliveryDistributionContainersCompleted.
        Me.InvokeAsync("ResumeDeliveryDistributionContainers", New Object() {sessionId, arrayOfDeliveryDistributionContainerProperties}, Me.ResumeDeliveryDistributionContainersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the resume operation.
    ''' </summary>
    Private Sub OnResumeDeliveryDistributionContainersOperationCompleted(ByVal arg As Object)
        ' Only raises the event when someone subscribed.
        If (Not (Me.ResumeDeliveryDistributionContainersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain completion args, since resume returns no data.
            RaiseEvent ResumeDeliveryDistributionContainersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub RenewDeliveryDistributionContainers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("deliveryDistributionContainerProperties", IsNullable:=false)> ByVal arrayOfDeliveryDistributionContainerProperties() As DeliveryDistributionContainerProperties)
        ' Same argument layout as resume: a session id plus an array of delivery properties, sent
        ' under the renew operation name.
        Me.Invoke("RenewDeliveryDistributionContainers", New Object() {sessionId, arrayOfDeliveryDistributionContainerProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginRenewDeliveryDistributionContainers(ByVal sessionId As String, ByVal arrayOfDeliveryDistributionContainerProperties() As DeliveryDistributionContainerProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the renew request in the background; the caller must later pass the returned
        ' IAsyncResult to EndRenewDeliveryDistributionContainers.
        Return Me.BeginInvoke("RenewDeliveryDistributionContainers", New Object() {sessionId, arrayOfDeliveryDistributionContainerProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndRenewDeliveryDistributionContainers(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault raised by the renew call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RenewDeliveryDistributionContainersAsync(ByVal sessionId As String, ByVal arrayOfDeliveryDistributionContainerProperties() As DeliveryDistributionContainerProperties)
        ' Forwards with Nothing as userState.
        Me.RenewDeliveryDistributionContainersAsync(sessionId, arrayOfDeliveryDistributionContainerProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RenewDeliveryDistributionContainersAsync(ByVal sessionId As String, ByVal arrayOfDeliveryDistributionContainerProperties() As DeliveryDistributionContainerProperties, ByVal userState As Object)
        ' Creates the renew completion delegate on first use.
        If (Me.RenewDeliveryDistributionContainersOperationCompleted Is Nothing) Then
            Me.RenewDeliveryDistributionContainersOperationCompleted = AddressOf Me.OnRenewDeliveryDistributionContainersOperationCompleted
        End If
        ' Background renew; errors surface through the Completed event, not as exceptions here.
        Me.InvokeAsync("RenewDeliveryDistributionContainers", New Object() {sessionId, arrayOfDeliveryDistributionContainerProperties}, Me.RenewDeliveryDistributionContainersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the renew operation.
    ''' </summary>
    Private Sub OnRenewDeliveryDistributionContainersOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached.
        If (Not (Me.RenewDeliveryDistributionContainersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain completion args, because renew returns nothing.
            RaiseEvent RenewDeliveryDistributionContainersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SendDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, ByVal distributionDateTime As Date, ByVal haltDateTime As Date, ByVal toAllDomains As Boolean, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal domainIds() As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal domainGroupIds() As String)
        ' Seven values in fixed order: index 2 is distributionDateTime, 3 haltDateTime and 4
        ' toAllDomains. The two dates and the flag are value types with no nullable attribute, so
        ' they are always written, while either id array can be sent as a nil element.
        Me.Invoke("SendDistributionContainer", New Object() {sessionId, distributionContainerId, distributionDateTime, haltDateTime, toAllDomains, domainIds, domainGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginSendDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal distributionDateTime As Date, ByVal haltDateTime As Date, ByVal toAllDomains As Boolean, ByVal domainIds() As String, ByVal domainGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument array must keep the same seven-position order as the blocking method, or
        ' values would be serialized under the wrong element names.
        Return Me.BeginInvoke("SendDistributionContainer", New Object() {sessionId, distributionContainerId, distributionDateTime, haltDateTime, toAllDomains, domainIds, domainGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSendDistributionContainer(ByVal asyncResult As System.IAsyncResult)
        ' Finishes the send and rethrows any fault; no data comes back.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SendDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal distributionDateTime As Date, ByVal haltDateTime As Date, ByVal toAllDomains As Boolean, ByVal domainIds() As String, ByVal domainGroupIds() As String)
        ' Forwards all seven values with Nothing as userState.
        Me.SendDistributionContainerAsync(sessionId, distributionContainerId, distributionDateTime, haltDateTime, toAllDomains, domainIds, domainGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SendDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal distributionDateTime As Date, ByVal haltDateTime As Date, ByVal toAllDomains As Boolean, ByVal domainIds() As String, ByVal domainGroupIds() As String, ByVal userState As Object)
        ' Creates the send completion delegate once and reuses it.
        If (Me.SendDistributionContainerOperationCompleted Is Nothing) Then
            Me.SendDistributionContainerOperationCompleted = AddressOf Me.OnSendDistributionContainerOperationCompleted
        End If
        ' Background send with the same seven-value array; the outcome arrives through
        ' OnSendDistributionContainerOperationCompleted.
        Me.InvokeAsync("SendDistributionContainer", New Object() {sessionId, distributionContainerId, distributionDateTime, haltDateTime, toAllDomains, domainIds, domainGroupIds}, Me.SendDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for SendDistributionContainer.
    ''' </summary>
    Private Sub OnSendDistributionContainerOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the result of the send is discarded.
        If (Not (Me.SendDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain completion args, since the send returns no data; userState comes back
            ' unchanged for matching.
            RaiseEvent SendDistributionContainerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
