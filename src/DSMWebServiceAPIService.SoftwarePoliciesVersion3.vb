' Exposes eight remote operations on distribution container orders and software policies as a SOAP
' client, all sent over HTTP by the inherited SoapHttpClientProtocol machinery. Most operations
' come in three calling styles that share one wire format: a blocking call through Invoke, a
' Begin/End pair through BeginInvoke and EndInvoke, and an event-based call through InvokeAsync.
' In the event-based style, a private completion handler turns the untyped callback into a typed
' Completed event. Every style names the operation by a string that must match the attributed
' synchronous method, and it passes the arguments as an object array in declared parameter order.
' The state these methods share is one completion delegate field per operation, created on the
' first event-based call and reused after that.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetDistributionContainerOrderResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDistributionContainerOrder3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerOrderId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("distributionContainerOrderProperties3", IsNullable:=true)> DistributionContainerOrderProperties3
        ' Invoke looks up the attributed method by this name and writes the three arguments as
        ' child elements of a wrapper element in the request namespace. It then blocks the calling
        ' thread until the reply or a SOAP fault arrives. A fault surfaces as an exception here
        ' rather than as a Nothing result, and the reply's values come back in an object array.
        Dim results() As Object = Me.Invoke("GetDistributionContainerOrder3", New Object() {sessionId, distributionContainerOrderId, distributionContainerOrderPropertiesRequired})
        ' Element 0 holds the wrapped return value. Because the return is marked IsNullable, a nil
        ' element arrives as Nothing, and CType lets that through unchanged, so callers must test
        ' for Nothing before reading properties.
        Return CType(results(0),DistributionContainerOrderProperties3)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDistributionContainerOrder3(ByVal sessionId As String, ByVal distributionContainerOrderId As String, ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The callback runs when the reply arrives, and
        ' asyncState travels back on the returned IAsyncResult. The result can only be read by
        ' handing that IAsyncResult to EndGetDistributionContainerOrder3.
        Return Me.BeginInvoke("GetDistributionContainerOrder3", New Object() {sessionId, distributionContainerOrderId, distributionContainerOrderPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDistributionContainerOrder3(ByVal asyncResult As System.IAsyncResult) As DistributionContainerOrderProperties3
        ' EndInvoke waits if the call is still running and rethrows any transport or SOAP error
        ' from it, so failures of the Begin/End style appear here rather than at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unwrapping as the blocking call: element 0 cast to the properties type, and Nothing
        ' when the server sent nil.
        Return CType(results(0),DistributionContainerOrderProperties3)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDistributionContainerOrder3Async(ByVal sessionId As String, ByVal distributionContainerOrderId As String, ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired)
        ' Passes Nothing as userState, so Completed handlers cannot tell apart overlapping calls
        ' started through this overload.
        Me.GetDistributionContainerOrder3Async(sessionId, distributionContainerOrderId, distributionContainerOrderPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDistributionContainerOrder3Async(ByVal sessionId As String, ByVal distributionContainerOrderId As String, ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is built lazily and cached in a field, so every event-based call
        ' of this operation reuses one delegate instance instead of allocating a new one per call.
        If (Me.GetDistributionContainerOrder3OperationCompleted Is Nothing) Then
            Me.GetDistributionContainerOrder3OperationCompleted = AddressOf Me.OnGetDistributionContainerOrder3OperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the cached delegate receives an
        ' InvokeCompletedEventArgs carrying the results, any error, the cancelled flag and
        ' userState, on the synchronization context captured when the call started.
        Me.InvokeAsync("GetDistributionContainerOrder3", New Object() {sessionId, distributionContainerOrderId, distributionContainerOrderPropertiesRequired}, Me.GetDistributionContainerOrder3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the untyped completion callback to the typed GetDistributionContainerOrder3Completed
    ''' event.
    ''' </summary>
    Private Sub OnGetDistributionContainerOrder3OperationCompleted(ByVal arg As Object)
        ' GetDistributionContainerOrder3CompletedEvent is the backing delegate Visual Basic keeps
        ' for the event. When nothing has subscribed, the reply is dropped without notice, and so
        ' is any error it carries.
        If (Not (Me.GetDistributionContainerOrder3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed unchanged into the typed event
            ' arguments, which subscribers read to get the order properties or the failure.
            RaiseEvent GetDistributionContainerOrder3Completed(Me, New GetDistributionContainerOrder3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetDistributionContainerOrdersResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDistributionContainerOrders3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal openListHandle As Long, ByVal fromIndex As Long, ByVal numberOfDistributionContainerOrders As Long) As <System.Xml.Serialization.XmlArrayAttribute("distributionContainerOrders3", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("distributionContainerOrders3", IsNullable:=false)> DistributionContainerOrderProperties3()
        ' The three Long arguments are sent exactly as given and nothing here checks them. For
        ' example, a fromIndex of -1 or a count of 0 reaches the server as it is, and the reply
        ' alone decides the outcome.
        Dim results() As Object = Me.Invoke("GetDistributionContainerOrders3", New Object() {sessionId, openListHandle, fromIndex, numberOfDistributionContainerOrders})
        ' The reply is an XML array named distributionContainerOrders3 whose items share that
        ' element name. IsNullable on the array lets a nil array arrive as Nothing, so test for
        ' Nothing before iterating over the result.
        Return CType(results(0),DistributionContainerOrderProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetDistributionContainerOrders3(ByVal sessionId As String, ByVal openListHandle As Long, ByVal fromIndex As Long, ByVal numberOfDistributionContainerOrders As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Boxes the Long arguments into the object array in declaration order. The order must stay
        ' in step with GetDistributionContainerOrders3's parameters, because serialization pairs
        ' values with elements by position.
        Return Me.BeginInvoke("GetDistributionContainerOrders3", New Object() {sessionId, openListHandle, fromIndex, numberOfDistributionContainerOrders}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDistributionContainerOrders3(ByVal asyncResult As System.IAsyncResult) As DistributionContainerOrderProperties3()
        ' Waits for the call started by BeginGetDistributionContainerOrders3 and rethrows its
        ' error, if any, before the array is unwrapped below.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DistributionContainerOrderProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDistributionContainerOrders3Async(ByVal sessionId As String, ByVal openListHandle As Long, ByVal fromIndex As Long, ByVal numberOfDistributionContainerOrders As Long)
        ' Delegates to the userState overload with Nothing, so the array result still arrives only
        ' through the GetDistributionContainerOrders3Completed event.
        Me.GetDistributionContainerOrders3Async(sessionId, openListHandle, fromIndex, numberOfDistributionContainerOrders, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDistributionContainerOrders3Async(ByVal sessionId As String, ByVal openListHandle As Long, ByVal fromIndex As Long, ByVal numberOfDistributionContainerOrders As Long, ByVal userState As Object)
        ' Same lazy caching of the completion delegate as the other operations; the field is set
        ' at most once per client instance unless something clears it.
        If (Me.GetDistributionContainerOrders3OperationCompleted Is Nothing) Then
            Me.GetDistributionContainerOrders3OperationCompleted = AddressOf Me.OnGetDistributionContainerOrders3OperationCompleted
        End If
        ' The arguments are sent asynchronously in the same positional order as the blocking call,
        ' so the reply maps onto identical parameters.
        Me.InvokeAsync("GetDistributionContainerOrders3", New Object() {sessionId, openListHandle, fromIndex, numberOfDistributionContainerOrders}, Me.GetDistributionContainerOrders3OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDistributionContainerOrders3OperationCompleted(ByVal arg As Object)
        ' With no subscriber, a completed paging request and any error it carries are discarded.
        If (Not (Me.GetDistributionContainerOrders3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event arguments receive the raw results array, from which the order array
            ' is read by whoever handles the event.
            RaiseEvent GetDistributionContainerOrders3Completed(Me, New GetDistributionContainerOrders3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateSoftwarePolicyResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePolicy3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createSoftwarePolicyProperties3 As CreateSoftwarePolicyProperties3) As <System.Xml.Serialization.XmlElementAttribute("softwarePolicyId", IsNullable:=true)> String
        ' Sends unitGroupId to name the target group along with the creation properties. The new
        ' policy's id string comes back in the softwarePolicyId response element, as the return
        ' attribute states.
        Dim results() As Object = Me.Invoke("CreateSoftwarePolicy3", New Object() {sessionId, unitGroupId, createSoftwarePolicyProperties3})
        ' Returns Nothing when the softwarePolicyId element is nil. A caller that goes on to use
        ' the id, for example in SetSoftwarePolicy3 or GetSoftwarePolicy3, should check for that
        ' first.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwarePolicy3(ByVal sessionId As String, ByVal unitGroupId As String, ByVal createSoftwarePolicyProperties3 As CreateSoftwarePolicyProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the creation call; the id is obtained later from EndCreateSoftwarePolicy3.
        Return Me.BeginInvoke("CreateSoftwarePolicy3", New Object() {sessionId, unitGroupId, createSoftwarePolicyProperties3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwarePolicy3(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 is the new policy id, converted from Object to String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePolicy3Async(ByVal sessionId As String, ByVal unitGroupId As String, ByVal createSoftwarePolicyProperties3 As CreateSoftwarePolicyProperties3)
        Me.CreateSoftwarePolicy3Async(sessionId, unitGroupId, createSoftwarePolicyProperties3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePolicy3Async(ByVal sessionId As String, ByVal unitGroupId As String, ByVal createSoftwarePolicyProperties3 As CreateSoftwarePolicyProperties3, ByVal userState As Object)
        ' Caches the delegate on first use, as the other event-based operations do.
        If (Me.CreateSoftwarePolicy3OperationCompleted Is Nothing) Then
            Me.CreateSoftwarePolicy3OperationCompleted = AddressOf Me.OnCreateSoftwarePolicy3OperationCompleted
        End If
        ' The creation request is queued asynchronously, and the new id is delivered through
        ' CreateSoftwarePolicy3Completed.
        Me.InvokeAsync("CreateSoftwarePolicy3", New Object() {sessionId, unitGroupId, createSoftwarePolicyProperties3}, Me.CreateSoftwarePolicy3OperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwarePolicy3OperationCompleted(ByVal arg As Object)
        ' An unsubscribed event means the id of a policy created on the server is never seen by
        ' the client.
        If (Not (Me.CreateSoftwarePolicy3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateSoftwarePolicy3Completed(Me, New CreateSoftwarePolicy3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateSoftwarePolicyResponseByName3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePolicyByName3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesForSoftwarePolicy As UnitGroupPropertiesForSoftwarePolicy, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createSoftwarePolicyProperties3 As CreateSoftwarePolicyProperties3) As <System.Xml.Serialization.XmlElementAttribute("softwarePolicyId", IsNullable:=true)> String
        ' Differs from CreateSoftwarePolicy3 only in how the unit group is given: a
        ' UnitGroupPropertiesForSoftwarePolicy object replaces the group id. Its response wrapper
        ' is CreateSoftwarePolicyResponseByName3 in the attribute, which must match the element
        ' name the server replies with.
        Dim results() As Object = Me.Invoke("CreateSoftwarePolicyByName3", New Object() {sessionId, unitGroupPropertiesForSoftwarePolicy, createSoftwarePolicyProperties3})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwarePolicyByName3(ByVal sessionId As String, ByVal unitGroupPropertiesForSoftwarePolicy As UnitGroupPropertiesForSoftwarePolicy, ByVal createSoftwarePolicyProperties3 As CreateSoftwarePolicyProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the by-name creation; the policy id is returned by
        ' EndCreateSoftwarePolicyByName3.
        Return Me.BeginInvoke("CreateSoftwarePolicyByName3", New Object() {sessionId, unitGroupPropertiesForSoftwarePolicy, createSoftwarePolicyProperties3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwarePolicyByName3(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unwraps the policy id string from element 0, giving Nothing for a nil element.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal unitGroupPropertiesForSoftwarePolicy As UnitGroupPropertiesForSoftwarePolicy, ByVal createSoftwarePolicyProperties3 As CreateSoftwarePolicyProperties3)
        Me.CreateSoftwarePolicyByName3Async(sessionId, unitGroupPropertiesForSoftwarePolicy, createSoftwarePolicyProperties3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal unitGroupPropertiesForSoftwarePolicy As UnitGroupPropertiesForSoftwarePolicy, ByVal createSoftwarePolicyProperties3 As CreateSoftwarePolicyProperties3, ByVal userState As Object)
        If (Me.CreateSoftwarePolicyByName3OperationCompleted Is Nothing) Then
            Me.CreateSoftwarePolicyByName3OperationCompleted = AddressOf Me.OnCreateSoftwarePolicyByName3OperationCompleted
        End If
        ' Queued asynchronously with the same three positional arguments as
        ' CreateSoftwarePolicyByName3.
        Me.InvokeAsync("CreateSoftwarePolicyByName3", New Object() {sessionId, unitGroupPropertiesForSoftwarePolicy, createSoftwarePolicyProperties3}, Me.CreateSoftwarePolicyByName3OperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwarePolicyByName3OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePolicyByName3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a handler is attached; the typed arguments carry the policy id in
            ' the results array.
            RaiseEvent CreateSoftwarePolicyByName3Completed(Me, New CreateSoftwarePolicyByName3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSoftwarePolicyResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePolicy3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwarePolicyProperties3 As SetSoftwarePolicyProperties3)
        ' The reply carries no value, so Invoke's result array is discarded. Success is signalled
        ' only by the absence of an exception.
        Me.Invoke("SetSoftwarePolicy3", New Object() {sessionId, softwarePolicyId, setSoftwarePolicyProperties3})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwarePolicy3(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal setSoftwarePolicyProperties3 As SetSoftwarePolicyProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the update. EndSetSoftwarePolicy3 must still be called to learn whether
        ' the update failed.
        Return Me.BeginInvoke("SetSoftwarePolicy3", New Object() {sessionId, softwarePolicyId, setSoftwarePolicyProperties3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwarePolicy3(ByVal asyncResult As System.IAsyncResult)
        ' Called only for its side effects: it waits for the call and rethrows any error from it.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePolicy3Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal setSoftwarePolicyProperties3 As SetSoftwarePolicyProperties3)
        Me.SetSoftwarePolicy3Async(sessionId, softwarePolicyId, setSoftwarePolicyProperties3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePolicy3Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal setSoftwarePolicyProperties3 As SetSoftwarePolicyProperties3, ByVal userState As Object)
        If (Me.SetSoftwarePolicy3OperationCompleted Is Nothing) Then
            Me.SetSoftwarePolicy3OperationCompleted = AddressOf Me.OnSetSoftwarePolicy3OperationCompleted
        End If
        ' Starts the update without blocking; the outcome reaches the caller only through
        ' SetSoftwarePolicy3Completed.
        Me.InvokeAsync("SetSoftwarePolicy3", New Object() {sessionId, softwarePolicyId, setSoftwarePolicyProperties3}, Me.SetSoftwarePolicy3OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwarePolicy3OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePolicy3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no result to carry, plain AsyncCompletedEventArgs is raised, so subscribers
            ' must check Error to learn whether the update failed.
            RaiseEvent SetSoftwarePolicy3Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSoftwarePolicyResponseByName3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePolicyByName3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwarePolicyPropertiesByName3 As SetSoftwarePolicyPropertiesByName3)
        ' Identifies the policy by name instead of id and takes a ByName properties type, but
        ' otherwise follows SetSoftwarePolicy3. A failure surfaces as an exception.
        Me.Invoke("SetSoftwarePolicyByName3", New Object() {sessionId, softwarePolicyName, setSoftwarePolicyPropertiesByName3})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwarePolicyByName3(ByVal sessionId As String, ByVal softwarePolicyName As String, ByVal setSoftwarePolicyPropertiesByName3 As SetSoftwarePolicyPropertiesByName3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the by-name update; its error, if any, surfaces at
        ' EndSetSoftwarePolicyByName3.
        Return Me.BeginInvoke("SetSoftwarePolicyByName3", New Object() {sessionId, softwarePolicyName, setSoftwarePolicyPropertiesByName3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwarePolicyByName3(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the call and rethrows its error; there is no return value to unwrap.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal softwarePolicyName As String, ByVal setSoftwarePolicyPropertiesByName3 As SetSoftwarePolicyPropertiesByName3)
        Me.SetSoftwarePolicyByName3Async(sessionId, softwarePolicyName, setSoftwarePolicyPropertiesByName3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePolicyByName3Async(ByVal sessionId As String, ByVal softwarePolicyName As String, ByVal setSoftwarePolicyPropertiesByName3 As SetSoftwarePolicyPropertiesByName3, ByVal userState As Object)
        If (Me.SetSoftwarePolicyByName3OperationCompleted Is Nothing) Then
            Me.SetSoftwarePolicyByName3OperationCompleted = AddressOf Me.OnSetSoftwarePolicyByName3OperationCompleted
        End If
        ' The by-name update is queued asynchronously, and completion is reported through
        ' SetSoftwarePolicyByName3Completed.
        Me.InvokeAsync("SetSoftwarePolicyByName3", New Object() {sessionId, softwarePolicyName, setSoftwarePolicyPropertiesByName3}, Me.SetSoftwarePolicyByName3OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwarePolicyByName3OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwarePolicyByName3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with SetSoftwarePolicy3, only Error, Cancelled and UserState are reported,
            ' because the operation returns nothing.
            RaiseEvent SetSoftwarePolicyByName3Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePolicyResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePolicy3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyPropertiesRequired3 As SoftwarePolicyPropertiesRequired3) As <System.Xml.Serialization.XmlElementAttribute("softwarePolicyProperties3", IsNullable:=true)> SoftwarePolicyProperties3
        ' Sends softwarePolicyPropertiesRequired3 alongside the id. The reply element
        ' softwarePolicyProperties3 is returned from element 0 as a SoftwarePolicyProperties3
        ' object.
        Dim results() As Object = Me.Invoke("GetSoftwarePolicy3", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired3})
        ' A nil reply element yields Nothing rather than an empty properties object.
        Return CType(results(0),SoftwarePolicyProperties3)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePolicy3(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired3 As SoftwarePolicyPropertiesRequired3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of GetSoftwarePolicy3; EndGetSoftwarePolicy3 unwraps element 0 of the reply.
        Return Me.BeginInvoke("GetSoftwarePolicy3", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePolicy3(ByVal asyncResult As System.IAsyncResult) As SoftwarePolicyProperties3
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unwrapping as the blocking call, after EndInvoke has rethrown any error.
        Return CType(results(0),SoftwarePolicyProperties3)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicy3Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired3 As SoftwarePolicyPropertiesRequired3)
        Me.GetSoftwarePolicy3Async(sessionId, softwarePolicyId, softwarePolicyPropertiesRequired3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicy3Async(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired3 As SoftwarePolicyPropertiesRequired3, ByVal userState As Object)
        If (Me.GetSoftwarePolicy3OperationCompleted Is Nothing) Then
            Me.GetSoftwarePolicy3OperationCompleted = AddressOf Me.OnGetSoftwarePolicy3OperationCompleted
        End If
        ' Queued asynchronously; the properties arrive in GetSoftwarePolicy3CompletedEventArgs
        ' through the results array.
        Me.InvokeAsync("GetSoftwarePolicy3", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired3}, Me.GetSoftwarePolicy3OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePolicy3OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePolicy3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Skipped entirely when no handler is attached to GetSoftwarePolicy3Completed.
            RaiseEvent GetSoftwarePolicy3Completed(Me, New GetSoftwarePolicy3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="OpenSoftwarePolicyListResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePolicyList3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyPropertiesRequired3 As SoftwarePolicyPropertiesRequired3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePolicies As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePoliciesSpecified As Boolean)
        ' Only the three inputs go into the request. The ByRef parameters are outputs filled from
        ' the reply below, so any values passed in through them are overwritten, not sent.
        Dim results() As Object = Me.Invoke("OpenSoftwarePolicyList3", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired3})
        ' Invoke returns the outputs in parameter order: 0 is the handle, 1 its Specified flag, 2
        ' the total count, 3 its Specified flag. For a reply giving a handle of 5 and a total of
        ' 12, OpenListHandle becomes 5 and totalNoOfSoftwarePolicies becomes 12.
        OpenListHandle = CType(results(0),Global.System.Nullable(Of Long))
        ' Following the XmlSerializer Specified convention, this flag tells whether the handle
        ' element was present, so check it before trusting OpenListHandle.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' Nullable(Of Long) lets a missing count come back as Nothing rather than 0, which keeps
        ' an empty list (0) distinguishable from an absent value.
        totalNoOfSoftwarePolicies = CType(results(2),Global.System.Nullable(Of Long))
        totalNoOfSoftwarePoliciesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwarePolicyList3(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired3 As SoftwarePolicyPropertiesRequired3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the list-opening request without blocking. Whoever completes it must read
        ' EndInvoke's array in the same 0 to 3 order used by OpenSoftwarePolicyList3.
        Return Me.BeginInvoke("OpenSoftwarePolicyList3", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired3}, callback, asyncState)
    End Function
    
End Class
