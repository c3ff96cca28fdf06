' Client-side SOAP proxy calls that create a distribution container, add register and deregister
' orders for software packages, package procedures and policies to a container, and close a domain
' group members list. Each operation comes in up to three forms, and all of them go through the
' inherited SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair through
' BeginInvoke and EndInvoke, and an event-based Async overload through InvokeAsync. On the
' event-based path, each operation lazily creates and caches a SendOrPostCallback field, and its
' On...Completed handler turns the framework's InvokeCompletedEventArgs into that operation's own
' completed event. Every request carries the session id as its first parameter. Results come back
' as the first element of the object array the framework returns, cast to String or String().
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub CloseDomainGroupDomainMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The callback delegate is created only on the first async call and then cached in this
        ' field, so every later async call of this operation completes through the same handler.
        If (Me.CloseDomainGroupDomainMembersListOperationCompleted Is Nothing) Then
            Me.CloseDomainGroupDomainMembersListOperationCompleted = AddressOf Me.OnCloseDomainGroupDomainMembersListOperationCompleted
        End If
        ' Returns at once. InvokeAsync captures the caller's SynchronizationContext, so the
        ' completion handler runs on the calling UI thread when there is one. The framework finds
        ' the operation by this name string, so the argument array must follow that operation's
        ' parameter order: sessionId, then listHandle.
        Me.InvokeAsync("CloseDomainGroupDomainMembersList", New Object() {sessionId, listHandle}, Me.CloseDomainGroupDomainMembersListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The close operation returns no value, so this handler reports only error, cancellation and
    ''' user state through a plain AsyncCompletedEventArgs. The other handlers in this class also
    ''' pass on the results array.
    ''' </summary>
    Private Sub OnCloseDomainGroupDomainMembersListOperationCompleted(ByVal arg As Object)
        ' CloseDomainGroupDomainMembersListCompletedEvent is the hidden backing field that Visual
        ' Basic generates for the event. It is Nothing while no handler is attached, and in that
        ' case the cast and the event-args allocation are skipped.
        If (Not (Me.CloseDomainGroupDomainMembersListCompletedEvent) Is Nothing) Then
            ' arg comes from InvokeAsync, which hands its callback an InvokeCompletedEventArgs;
            ' any other object passed here would make this cast throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A server fault or transport failure arrives here in invokeArgs.Error instead of
            ' being thrown. Subscribers must therefore check Error before treating the list as
            ' closed.
            RaiseEvent CloseDomainGroupDomainMembersListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createDistributionContainerProperties As CreateDistributionContainerProperties) As <System.Xml.Serialization.XmlElementAttribute("distributionContainerId", IsNullable:=true)> String
        ' Blocks until the SOAP response arrives. Invoke serializes the arguments, in array order,
        ' into a request element named after the operation, and throws SoapException on a server
        ' fault, so nothing is returned in that case.
        Dim results() As Object = Me.Invoke("CreateDistributionContainer", New Object() {sessionId, createDistributionContainerProperties})
        ' Index 0 holds the return value, which is read from the distributionContainerId element.
        ' Because that element is declared nillable, an xsi:nil response yields Nothing rather
        ' than an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateDistributionContainer(ByVal sessionId As String, ByVal createDistributionContainerProperties As CreateDistributionContainerProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later be passed
        ' to EndCreateDistributionContainer. The callback, if one is given, runs when the response
        ' is ready, and it is not marshalled back to the calling thread the way the Async
        ' overloads are.
        Return Me.BeginInvoke("CreateDistributionContainer", New Object() {sessionId, createDistributionContainerProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateDistributionContainer(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits if the request is still running and rethrows any fault or transport
        ' error. Exceptions therefore surface here, not in BeginCreateDistributionContainer.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacked the same way as in the blocking call: the container id, or Nothing for a nil
        ' response.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateDistributionContainerAsync(ByVal sessionId As String, ByVal createDistributionContainerProperties As CreateDistributionContainerProperties)
        ' Passing Nothing as userState means a handler cannot tell overlapping create calls apart
        ' by their state object.
        Me.CreateDistributionContainerAsync(sessionId, createDistributionContainerProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateDistributionContainerAsync(ByVal sessionId As String, ByVal createDistributionContainerProperties As CreateDistributionContainerProperties, ByVal userState As Object)
        ' The completion delegate is created on the first async create call and then reused.
        If (Me.CreateDistributionContainerOperationCompleted Is Nothing) Then
            Me.CreateDistributionContainerOperationCompleted = AddressOf Me.OnCreateDistributionContainerOperationCompleted
        End If
        ' The userState given here comes back unchanged in the completed event args. It is also
        ' the key that the inherited CancelAsync uses to cancel this pending call.
        Me.InvokeAsync("CreateDistributionContainer", New Object() {sessionId, createDistributionContainerProperties}, Me.CreateDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the framework's completion into CreateDistributionContainerCompleted, passing along
    ''' the whole Results array, whose first element is the returned container id.
    ''' </summary>
    Private Sub OnCreateDistributionContainerOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event args are built and the completion is dropped.
        If (Not (Me.CreateDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed together with Error and Cancelled, so subscribers should check
            ' those two before reading the returned id.
            RaiseEvent CreateDistributionContainerCompleted(Me, New CreateDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddRegisterSoftwarePackageOrdersToDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageOrder", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwarePackageOrders() As SoftwarePackageOrder) As <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
        System.Xml.Serialization.XmlArrayAttribute("orderIds", IsNullable:=true)> String()
        ' Sends sessionId, the container id and the order array, in that order. The array is
        ' wrapped in a nillable softwarePackageOrders element with one softwarePackageOrder child
        ' per item. Items are declared non-nillable, so Nothing entries produce no child element,
        ' and a Nothing array is sent as a nil wrapper.
        Dim results() As Object = Me.Invoke("AddRegisterSoftwarePackageOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageOrders})
        ' The response's orderIds element is read as an array of its stringElements children. For
        ' example, an orderIds element holding two stringElements children with text A and B
        ' yields {"A", "B"}; a nil orderIds yields Nothing.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginAddRegisterSoftwarePackageOrdersToDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageOrders() As SoftwarePackageOrder, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the register-package call. Keep the IAsyncResult and pass it to
        ' EndAddRegisterSoftwarePackageOrdersToDistributionContainer to get the order ids.
        Return Me.BeginInvoke("AddRegisterSoftwarePackageOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageOrders}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddRegisterSoftwarePackageOrdersToDistributionContainer(ByVal asyncResult As System.IAsyncResult) As String()
        ' A SoapException from the server is thrown from this line, not from the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Nothing when the response's orderIds element is nil.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddRegisterSoftwarePackageOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageOrders() As SoftwarePackageOrder)
        ' Overload for callers that need no user state; it forwards Nothing.
        Me.AddRegisterSoftwarePackageOrdersToDistributionContainerAsync(sessionId, distributionContainerId, softwarePackageOrders, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddRegisterSoftwarePackageOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageOrders() As SoftwarePackageOrder, ByVal userState As Object)
        ' The first async register-package call creates and caches the completion delegate.
        If (Me.AddRegisterSoftwarePackageOrdersToDistributionContainerOperationCompleted Is Nothing) Then
            Me.AddRegisterSoftwarePackageOrdersToDistributionContainerOperationCompleted = AddressOf Me.OnAddRegisterSoftwarePackageOrdersToDistributionContainerOperationCompleted
        End If
        ' InvokeAsync looks up the operation by this name. The SOAP attributes on the blocking
        ' AddRegisterSoftwarePackageOrdersToDistributionContainer function therefore control
        ' serialization on this path too, and the argument array must keep that function's
        ' parameter order.
        Me.InvokeAsync("AddRegisterSoftwarePackageOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageOrders}, Me.AddRegisterSoftwarePackageOrdersToDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Passes the register-package completion on to its typed completed event, with the order id
    ''' array carried inside invokeArgs.Results.
    ''' </summary>
    Private Sub OnAddRegisterSoftwarePackageOrdersToDistributionContainerOperationCompleted(ByVal arg As Object)
        ' Nothing here means no handler is attached, so the completion is dropped.
        If (Not (Me.AddRegisterSoftwarePackageOrdersToDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The user state passed on here is the object given to the four-argument Async
            ' overload, or Nothing when the three-argument overload was used.
            RaiseEvent AddRegisterSoftwarePackageOrdersToDistributionContainerCompleted(Me, New AddRegisterSoftwarePackageOrdersToDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddDeregisterSoftwarePackageOrdersToDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageOrder", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwarePackageOrders() As SoftwarePackageOrder) As <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
        System.Xml.Serialization.XmlArrayAttribute("orderIds", IsNullable:=true)> String()
        ' Has the same SOAP shape as the register-package call; only the operation name string
        ' differs. That string must match this function's own name, because the framework uses it
        ' to look up the method's serialization settings.
        Dim results() As Object = Me.Invoke("AddDeregisterSoftwarePackageOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageOrders})
        ' Order ids are read from orderIds and its stringElements children, exactly as in the
        ' register variant; a nil orderIds gives Nothing.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginAddDeregisterSoftwarePackageOrdersToDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageOrders() As SoftwarePackageOrder, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the deregister-package request without blocking; finish it with the matching End
        ' method.
        Return Me.BeginInvoke("AddDeregisterSoftwarePackageOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageOrders}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddDeregisterSoftwarePackageOrdersToDistributionContainer(ByVal asyncResult As System.IAsyncResult) As String()
        ' Waits for the deregister-package request if it is still running, then rethrows any
        ' failure it hit.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the order id array, or Nothing for a nil orderIds element.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddDeregisterSoftwarePackageOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageOrders() As SoftwarePackageOrder)
        ' Forwards Nothing as userState to the full overload.
        Me.AddDeregisterSoftwarePackageOrdersToDistributionContainerAsync(sessionId, distributionContainerId, softwarePackageOrders, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddDeregisterSoftwarePackageOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageOrders() As SoftwarePackageOrder, ByVal userState As Object)
        ' The deregister-package completion delegate is created once and reused after that.
        If (Me.AddDeregisterSoftwarePackageOrdersToDistributionContainerOperationCompleted Is Nothing) Then
            Me.AddDeregisterSoftwarePackageOrdersToDistributionContainerOperationCompleted = AddressOf Me.OnAddDeregisterSoftwarePackageOrdersToDistributionContainerOperationCompleted
        End If
        ' Returns at once. The result arrives only through
        ' AddDeregisterSoftwarePackageOrdersToDistributionContainerCompleted, on the context
        ' captured at this call.
        Me.InvokeAsync("AddDeregisterSoftwarePackageOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageOrders}, Me.AddDeregisterSoftwarePackageOrdersToDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns InvokeCompletedEventArgs into the deregister-package event args, keeping Results,
    ''' Error, Cancelled and UserState.
    ''' </summary>
    Private Sub OnAddDeregisterSoftwarePackageOrdersToDistributionContainerOperationCompleted(ByVal arg As Object)
        ' The event's backing field is tested, so nothing is allocated when no handler is
        ' subscribed.
        If (Not (Me.AddDeregisterSoftwarePackageOrdersToDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors reach subscribers through the Error property; nothing is thrown on this path.
            RaiseEvent AddDeregisterSoftwarePackageOrdersToDistributionContainerCompleted(Me, New AddDeregisterSoftwarePackageOrdersToDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddRegisterSoftwarePackageProcedureOrdersToDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedureOrder", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwarePackageProcedureOrders() As SoftwarePackageProcedureOrder) As <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
        System.Xml.Serialization.XmlArrayAttribute("orderIds", IsNullable:=true)> String()
        ' Same pattern as the package calls, except that each array item is serialized as a
        ' softwarePackageProcedureOrder element inside a nillable softwarePackageProcedureOrders
        ' wrapper.
        Dim results() As Object = Me.Invoke("AddRegisterSoftwarePackageProcedureOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageProcedureOrders})
        ' Cast of the orderIds array. It yields Nothing when the response marks orderIds nil.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginAddRegisterSoftwarePackageProcedureOrdersToDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageProcedureOrders() As SoftwarePackageProcedureOrder, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the register-procedure call; the IAsyncResult is the only handle
        ' for finishing it.
        Return Me.BeginInvoke("AddRegisterSoftwarePackageProcedureOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageProcedureOrders}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddRegisterSoftwarePackageProcedureOrdersToDistributionContainer(ByVal asyncResult As System.IAsyncResult) As String()
        ' Blocks until the response arrives if it has not already, and raises any server fault
        ' here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Gives the ids from the stringElements children of orderIds.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageProcedureOrders() As SoftwarePackageProcedureOrder)
        ' Overload without user state; it calls the four-argument version with Nothing.
        Me.AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerAsync(sessionId, distributionContainerId, softwarePackageProcedureOrders, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageProcedureOrders() As SoftwarePackageProcedureOrder, ByVal userState As Object)
        ' The completion delegate for register-procedure calls is cached after its first creation.
        If (Me.AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted Is Nothing) Then
            Me.AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted = AddressOf Me.OnAddRegisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted
        End If
        ' The name string must match the blocking function exactly, or the framework cannot find
        ' the operation's SOAP metadata.
        Me.InvokeAsync("AddRegisterSoftwarePackageProcedureOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageProcedureOrders}, Me.AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the register-procedure completed event, with the raw Results array carrying the ids.
    ''' </summary>
    Private Sub OnAddRegisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted(ByVal arg As Object)
        ' Skips everything when no handler is attached.
        If (Not (Me.AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results may not hold usable ids when Error is set or Cancelled is true, so handlers
            ' should check those first.
            RaiseEvent AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerCompleted(Me, New AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedureOrder", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwarePackageProcedureOrders() As SoftwarePackageProcedureOrder) As <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
        System.Xml.Serialization.XmlArrayAttribute("orderIds", IsNullable:=true)> String()
        ' Deregistration counterpart of the procedure register call. The request layout is the
        ' same, and each array item becomes a softwarePackageProcedureOrder element.
        Dim results() As Object = Me.Invoke("AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageProcedureOrders})
        ' Returns the ids read from the orderIds element, or Nothing when it is nil.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginAddDeregisterSoftwarePackageProcedureOrdersToDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageProcedureOrders() As SoftwarePackageProcedureOrder, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the deregister-procedure call; callback and asyncState are passed to BeginInvoke
        ' unchanged.
        Return Me.BeginInvoke("AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageProcedureOrders}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddDeregisterSoftwarePackageProcedureOrdersToDistributionContainer(ByVal asyncResult As System.IAsyncResult) As String()
        ' Must receive the IAsyncResult from the matching Begin call. A fault from the request is
        ' rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking variant.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageProcedureOrders() As SoftwarePackageProcedureOrder)
        ' Forwards to the full overload, with Nothing as the state object.
        Me.AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerAsync(sessionId, distributionContainerId, softwarePackageProcedureOrders, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePackageProcedureOrders() As SoftwarePackageProcedureOrder, ByVal userState As Object)
        ' Lazily creates the deregister-procedure completion delegate.
        If (Me.AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted Is Nothing) Then
            Me.AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted = AddressOf Me.OnAddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted
        End If
        ' Returns before the server replies. Cancelling this call through CancelAsync requires the
        ' same userState object passed here.
        Me.InvokeAsync("AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePackageProcedureOrders}, Me.AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the framework's completion data into the deregister-procedure completed event args.
    ''' </summary>
    Private Sub OnAddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted(ByVal arg As Object)
        ' A missing subscriber leaves the completion unreported.
        If (Not (Me.AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied across alongside Results.
            RaiseEvent AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerCompleted(Me, New AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddRegisterSoftwarePolicyOrdersToDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlArrayItemAttribute("softwarePolicyOrder", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwarePolicyOrders() As SoftwarePolicyOrder) As <System.Xml.Serialization.XmlArrayAttribute("orderIds", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> String()
        ' The attribute order on the return value differs from the other operations, but the
        ' declared wire shape is the same: a nillable orderIds array of stringElements. Each
        ' policy order is written as a softwarePolicyOrder element.
        Dim results() As Object = Me.Invoke("AddRegisterSoftwarePolicyOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePolicyOrders})
        ' Nothing when orderIds comes back nil; otherwise one string per stringElements child.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginAddRegisterSoftwarePolicyOrdersToDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePolicyOrders() As SoftwarePolicyOrder, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking register-policy request; pair it with
        ' EndAddRegisterSoftwarePolicyOrdersToDistributionContainer.
        Return Me.BeginInvoke("AddRegisterSoftwarePolicyOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePolicyOrders}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddRegisterSoftwarePolicyOrdersToDistributionContainer(ByVal asyncResult As System.IAsyncResult) As String()
        ' Rethrows any failure of the register-policy request when its result is collected.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the order ids from slot 0 of the result array.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddRegisterSoftwarePolicyOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePolicyOrders() As SoftwarePolicyOrder)
        ' Overload without user state; it passes Nothing.
        Me.AddRegisterSoftwarePolicyOrdersToDistributionContainerAsync(sessionId, distributionContainerId, softwarePolicyOrders, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddRegisterSoftwarePolicyOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePolicyOrders() As SoftwarePolicyOrder, ByVal userState As Object)
        ' The register-policy completion delegate is created on first use and kept for later
        ' calls.
        If (Me.AddRegisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted Is Nothing) Then
            Me.AddRegisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted = AddressOf Me.OnAddRegisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted
        End If
        ' The result arrives only through
        ' AddRegisterSoftwarePolicyOrdersToDistributionContainerCompleted, raised on the context
        ' captured by this call.
        Me.InvokeAsync("AddRegisterSoftwarePolicyOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePolicyOrders}, Me.AddRegisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed register-policy completed event from the framework's completion data.
    ''' </summary>
    Private Sub OnAddRegisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is subscribed.
        If (Not (Me.AddRegisterSoftwarePolicyOrdersToDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the ids inside Results, and they should check Error and
            ' Cancelled before using them.
            RaiseEvent AddRegisterSoftwarePolicyOrdersToDistributionContainerCompleted(Me, New AddRegisterSoftwarePolicyOrdersToDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddDeregisterSoftwarePolicyOrdersToDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlArrayItemAttribute("softwarePolicyOrder", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwarePolicyOrders() As SoftwarePolicyOrder) As <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
        System.Xml.Serialization.XmlArrayAttribute("orderIds", IsNullable:=true)> String()
        ' Deregister-policy call with the same request layout as registration. The array is
        ' wrapped in a nillable softwarePolicyOrders element.
        Dim results() As Object = Me.Invoke("AddDeregisterSoftwarePolicyOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePolicyOrders})
        ' A nil orderIds element yields Nothing instead of an empty array.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginAddDeregisterSoftwarePolicyOrdersToDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePolicyOrders() As SoftwarePolicyOrder, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the deregister-policy request without blocking.
        Return Me.BeginInvoke("AddDeregisterSoftwarePolicyOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePolicyOrders}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddDeregisterSoftwarePolicyOrdersToDistributionContainer(ByVal asyncResult As System.IAsyncResult) As String()
        ' Waits if needed, then surfaces any fault from the deregister-policy request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the ids read from the stringElements children.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddDeregisterSoftwarePolicyOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePolicyOrders() As SoftwarePolicyOrder)
        ' Forwards Nothing as userState.
        Me.AddDeregisterSoftwarePolicyOrdersToDistributionContainerAsync(sessionId, distributionContainerId, softwarePolicyOrders, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddDeregisterSoftwarePolicyOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal softwarePolicyOrders() As SoftwarePolicyOrder, ByVal userState As Object)
        ' The completion delegate is created on the first async deregister-policy call.
        If (Me.AddDeregisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted Is Nothing) Then
            ' Completion is routed to
            ' OnAddDeregisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted, which
            ' InvokeAsync calls with an InvokeCompletedEventArgs.
            Me.AddDeregisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted = AddressOf Me.OnAddDeregisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted
        End If
        ' The argument order must match the blocking
        ' AddDeregisterSoftwarePolicyOrdersToDistributionContainer function, whose attributes
        ' control how this request is serialized.
        Me.InvokeAsync("AddDeregisterSoftwarePolicyOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, softwarePolicyOrders}, Me.AddDeregisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted, userState)
    End Sub
    
End Class
