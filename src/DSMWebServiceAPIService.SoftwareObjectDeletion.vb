' Wraps remote SOAP operations that read software job containers and policies, delete or empty
' groups of software objects, and start policy evaluation, all built on the inherited
' SoapHttpClientProtocol. Most operations come in three calling styles: a blocking method that
' sends its arguments through Invoke, a Begin/End pair that splits the same call across an
' IAsyncResult, and a pair of ...Async overloads that start an event-based call. An event-based
' call finishes in a private On...OperationCompleted handler, which raises the public ...Completed
' event. Each style of an operation passes the same operation name string and the same argument
' order, and each completion delegate is created on first use and then kept on the instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the event-based GetSoftwarePackageProcedureGroup call. The protocol
    ''' base class calls it with its own completion arguments, and it hands the results, error,
    ''' cancellation flag and user state on to event subscribers.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedureGroupOperationCompleted(ByVal arg As Object)
        ' GetSoftwarePackageProcedureGroupCompletedEvent is the hidden backing delegate that VB
        ' generates for the event. Testing it for Nothing skips building event arguments when no
        ' handler is attached.
        If (Not (Me.GetSoftwarePackageProcedureGroupCompletedEvent) Is Nothing) Then
            ' The callback parameter is typed As Object. The cast recovers the
            ' InvokeCompletedEventArgs that the base class hands in, so its Results, Error,
            ' Cancelled and UserState can be read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes through as the raw object array from the response, and Error holds any
            ' fault raised during the call. Subscribers should therefore check Error before they
            ' trust a result.
            RaiseEvent GetSoftwarePackageProcedureGroupCompleted(Me, New GetSoftwarePackageProcedureGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal binding with wrapped parameters: the request body is one element named
    ''' after the operation, with sessionId, softwareJobContainerId and the properties-required
    ''' object as child elements in declaration order. The empty first argument sends an empty
    ''' SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwareJobContainerReturn", IsNullable:=true)> SoftwareJobContainerProperties
        ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
        ' equal to the method name. The call blocks until the response arrives and throws a
        ' SoapException if the server returns a fault.
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired})
        ' results(0) holds the deserialized GetSoftwareJobContainerReturn element. Because that
        ' element is marked nullable, a nil response gives Nothing instead of an exception.
        Return CType(results(0),SoftwareJobContainerProperties)
    End Function
    
    ''' <summary>
    ''' Sends the same request without blocking. The callback runs when the response is ready, and
    ''' asyncState comes back through the returned IAsyncResult.
    ''' </summary>
    Public Function BeginGetSoftwareJobContainer(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Pass the IAsyncResult from BeginGetSoftwareJobContainer. If the call is still running, this
    ''' waits for it, and it rethrows any failure the call met.
    ''' </summary>
    Public Function EndGetSoftwareJobContainer(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking form: the first slot of the response array is the return
        ' value.
        Return CType(results(0),SoftwareJobContainerProperties)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state, so handlers of the completed event get no token to tell
    ''' concurrent calls apart.
    ''' </summary>
    Public Overloads Sub GetSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired)
        Me.GetSoftwareJobContainerAsync(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwareJobContainerAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created once per instance and kept in this field, so repeated
        ' calls reuse it instead of building a new callback each time.
        If (Me.GetSoftwareJobContainerOperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainerOperationCompleted = AddressOf Me.OnGetSoftwareJobContainerOperationCompleted
        End If
        ' Returns at once. The result arrives later through
        ' OnGetSoftwareJobContainerOperationCompleted, which the base class runs on the
        ' synchronization context captured when the call started, such as the UI thread of a forms
        ' application.
        Me.InvokeAsync("GetSoftwareJobContainer", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired}, Me.GetSoftwareJobContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion of GetSoftwareJobContainerAsync to the public event only when someone has
    ''' subscribed.
    ''' </summary>
    Private Sub OnGetSoftwareJobContainerOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event-args class receives the whole results array together with the error,
            ' so a handler that reads the result after a failed call has no valid data to work
            ' with.
            RaiseEvent GetSoftwareJobContainerCompleted(Me, New GetSoftwareJobContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal shape as GetSoftwareJobContainer, with softwarePolicyId and the policy
    ''' properties-required object as the child elements after sessionId.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePolicy(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePolicyReturn", IsNullable:=true)> SoftwarePolicyProperties
        ' The argument array order must match the parameter order above, because the serializer
        ' pairs values with parameters by position.
        Dim results() As Object = Me.Invoke("GetSoftwarePolicy", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired})
        ' A nil GetSoftwarePolicyReturn element becomes Nothing, and CType lets Nothing pass, so
        ' callers must check the result before using it.
        Return CType(results(0),SoftwarePolicyProperties)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of GetSoftwarePolicy. It shares the operation name string and argument
    ''' order with the blocking form.
    ''' </summary>
    Public Function BeginGetSoftwarePolicy(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePolicy", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a BeginGetSoftwarePolicy call. A server fault surfaces here rather than in the
    ''' callback.
    ''' </summary>
    Public Function EndGetSoftwarePolicy(ByVal asyncResult As System.IAsyncResult) As SoftwarePolicyProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePolicyProperties)
    End Function
    
    ''' <summary>
    ''' Forwards to the four-argument overload with no user state.
    ''' </summary>
    Public Overloads Sub GetSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired)
        Me.GetSoftwarePolicyAsync(sessionId, softwarePolicyId, softwarePolicyPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired, ByVal userState As Object)
        ' Lazily sets up the completion callback shared by every GetSoftwarePolicyAsync call on
        ' this instance.
        If (Me.GetSoftwarePolicyOperationCompleted Is Nothing) Then
            Me.GetSoftwarePolicyOperationCompleted = AddressOf Me.OnGetSoftwarePolicyOperationCompleted
        End If
        ' Starts the request in the background, and completion is reported through
        ' OnGetSoftwarePolicyOperationCompleted.
        Me.InvokeAsync("GetSoftwarePolicy", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired}, Me.GetSoftwarePolicyOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePolicyOperationCompleted(ByVal arg As Object)
        ' When nothing listens to GetSoftwarePolicyCompleted, the response is dropped and any
        ' error is lost silently.
        If (Not (Me.GetSoftwarePolicyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePolicyCompleted(Me, New GetSoftwarePolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped literal request carrying the session id and an array of group ids. The array is
    ''' written as one element whose children are each named stringElements, and its nullable
    ''' marking lets a Nothing array travel as a nil element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwarePackageGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageGroupIds() As String)
        ' No response value is read. Success is shown only by the absence of an exception, since
        ' Invoke raises a SoapException when the server returns a fault.
        Me.Invoke("DeleteSoftwarePackageGroups", New Object() {sessionId, softwarePackageGroupIds})
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of the group deletion. The caller keeps the id array alive until the call
    ''' is done, because the array is sent by reference into the argument list.
    ''' </summary>
    Public Function BeginDeleteSoftwarePackageGroups(ByVal sessionId As String, ByVal softwarePackageGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteSoftwarePackageGroups", New Object() {sessionId, softwarePackageGroupIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke is still needed for an operation with no result, because that is where a failure
    ''' of the asynchronous call is rethrown.
    ''' </summary>
    Public Sub EndDeleteSoftwarePackageGroups(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Forwards to the overload that takes a user state, with Nothing as the state.
    ''' </summary>
    Public Overloads Sub DeleteSoftwarePackageGroupsAsync(ByVal sessionId As String, ByVal softwarePackageGroupIds() As String)
        Me.DeleteSoftwarePackageGroupsAsync(sessionId, softwarePackageGroupIds, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSoftwarePackageGroupsAsync(ByVal sessionId As String, ByVal softwarePackageGroupIds() As String, ByVal userState As Object)
        ' Creates the shared completion callback the first time any
        ' DeleteSoftwarePackageGroupsAsync call runs.
        If (Me.DeleteSoftwarePackageGroupsOperationCompleted Is Nothing) Then
            Me.DeleteSoftwarePackageGroupsOperationCompleted = AddressOf Me.OnDeleteSoftwarePackageGroupsOperationCompleted
        End If
        ' The operation name must match DeleteSoftwarePackageGroups exactly, because the base
        ' class resolves the serialization metadata from it.
        Me.InvokeAsync("DeleteSoftwarePackageGroups", New Object() {sessionId, softwarePackageGroupIds}, Me.DeleteSoftwarePackageGroupsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delete operations return nothing, so the plain AsyncCompletedEventArgs carrying only Error,
    ''' Cancelled and UserState is enough, and invokeArgs.Results is not used.
    ''' </summary>
    Private Sub OnDeleteSoftwarePackageGroupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwarePackageGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender passed is this proxy instance, which lets one handler serve several
            ' proxies.
            RaiseEvent DeleteSoftwarePackageGroupsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same request shape as DeleteSoftwarePackageGroups, but the ids name procedure groups and go
    ''' to a separate server operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwarePackageProcedureGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageProcedureGroupIds() As String)
        ' Blocks until the server answers. An empty array is still sent, and what the server does
        ' with it is up to the server.
        Me.Invoke("DeleteSoftwarePackageProcedureGroups", New Object() {sessionId, softwarePackageProcedureGroupIds})
    End Sub
    
    Public Function BeginDeleteSoftwarePackageProcedureGroups(ByVal sessionId As String, ByVal softwarePackageProcedureGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument array built the same way as the blocking call, so both reach the server in an
        ' identical form.
        Return Me.BeginInvoke("DeleteSoftwarePackageProcedureGroups", New Object() {sessionId, softwarePackageProcedureGroupIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any fault from the asynchronous procedure-group deletion.
    ''' </summary>
    Public Sub EndDeleteSoftwarePackageProcedureGroups(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub DeleteSoftwarePackageProcedureGroupsAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupIds() As String)
        Me.DeleteSoftwarePackageProcedureGroupsAsync(sessionId, softwarePackageProcedureGroupIds, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSoftwarePackageProcedureGroupsAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupIds() As String, ByVal userState As Object)
        ' The completion delegate is cached so that all asynchronous procedure-group deletions on
        ' this proxy share one callback.
        If (Me.DeleteSoftwarePackageProcedureGroupsOperationCompleted Is Nothing) Then
            Me.DeleteSoftwarePackageProcedureGroupsOperationCompleted = AddressOf Me.OnDeleteSoftwarePackageProcedureGroupsOperationCompleted
        End If
        ' The user state flows back unchanged in the completed event's UserState.
        Me.InvokeAsync("DeleteSoftwarePackageProcedureGroups", New Object() {sessionId, softwarePackageProcedureGroupIds}, Me.DeleteSoftwarePackageProcedureGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSoftwarePackageProcedureGroupsOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached, so a failure would go unseen.
        If (Not (Me.DeleteSoftwarePackageProcedureGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteSoftwarePackageProcedureGroupsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped literal request whose array children are named stringElements, each carrying one job
    ''' container id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwareJobContainers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwareJobContainerIds() As String)
        ' Blocking deletion. A SoapException here means the server rejected the request.
        Me.Invoke("DeleteSoftwareJobContainers", New Object() {sessionId, softwareJobContainerIds})
    End Sub
    
    Public Function BeginDeleteSoftwareJobContainers(ByVal sessionId As String, ByVal softwareJobContainerIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts container deletion in the background, and the caller must later pass the result
        ' to EndDeleteSoftwareJobContainers.
        Return Me.BeginInvoke("DeleteSoftwareJobContainers", New Object() {sessionId, softwareJobContainerIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for and finishes the container deletion, rethrowing any error it hit.
    ''' </summary>
    Public Sub EndDeleteSoftwareJobContainers(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub DeleteSoftwareJobContainersAsync(ByVal sessionId As String, ByVal softwareJobContainerIds() As String)
        Me.DeleteSoftwareJobContainersAsync(sessionId, softwareJobContainerIds, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSoftwareJobContainersAsync(ByVal sessionId As String, ByVal softwareJobContainerIds() As String, ByVal userState As Object)
        ' The first asynchronous container deletion sets up the callback, and later ones reuse it.
        If (Me.DeleteSoftwareJobContainersOperationCompleted Is Nothing) Then
            Me.DeleteSoftwareJobContainersOperationCompleted = AddressOf Me.OnDeleteSoftwareJobContainersOperationCompleted
        End If
        ' Hands the call to the base class. Completion comes back through
        ' OnDeleteSoftwareJobContainersOperationCompleted.
        Me.InvokeAsync("DeleteSoftwareJobContainers", New Object() {sessionId, softwareJobContainerIds}, Me.DeleteSoftwareJobContainersOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSoftwareJobContainersOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwareJobContainersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only error, cancellation and user state are reported, because the operation returns
            ' nothing.
            RaiseEvent DeleteSoftwareJobContainersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Request element holds sessionId and the policy id array. A Nothing array is sent as nil
    ''' instead of being left out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwarePolicies(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePolicyIds() As String)
        ' Runs the policy deletion synchronously on the calling thread.
        Me.Invoke("DeleteSoftwarePolicies", New Object() {sessionId, softwarePolicyIds})
    End Sub
    
    Public Function BeginDeleteSoftwarePolicies(ByVal sessionId As String, ByVal softwarePolicyIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous policy deletion. asyncState is available from the IAsyncResult in the
        ' callback.
        Return Me.BeginInvoke("DeleteSoftwarePolicies", New Object() {sessionId, softwarePolicyIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Needed to observe any failure of the asynchronous policy deletion.
    ''' </summary>
    Public Sub EndDeleteSoftwarePolicies(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub DeleteSoftwarePoliciesAsync(ByVal sessionId As String, ByVal softwarePolicyIds() As String)
        Me.DeleteSoftwarePoliciesAsync(sessionId, softwarePolicyIds, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSoftwarePoliciesAsync(ByVal sessionId As String, ByVal softwarePolicyIds() As String, ByVal userState As Object)
        ' Caches the completion callback for asynchronous policy deletions on this instance.
        If (Me.DeleteSoftwarePoliciesOperationCompleted Is Nothing) Then
            Me.DeleteSoftwarePoliciesOperationCompleted = AddressOf Me.OnDeleteSoftwarePoliciesOperationCompleted
        End If
        ' Name string and argument order match DeleteSoftwarePolicies.
        Me.InvokeAsync("DeleteSoftwarePolicies", New Object() {sessionId, softwarePolicyIds}, Me.DeleteSoftwarePoliciesOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSoftwarePoliciesOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwarePoliciesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured at start, with the caller's user state attached.
            RaiseEvent DeleteSoftwarePoliciesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the string-id deletions, this one takes Item objects, each serialized as an item
    ''' element. Because the item is marked non-nullable, a Nothing entry is not written as a nil
    ''' element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwareItems(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal softwareObjectIds() As Item)
        ' Sends the mixed list of software objects in one request.
        Me.Invoke("DeleteSoftwareItems", New Object() {sessionId, softwareObjectIds})
    End Sub
    
    Public Function BeginDeleteSoftwareItems(ByVal sessionId As String, ByVal softwareObjectIds() As Item, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same Item array is passed to the asynchronous call, so its contents should not change
        ' before the request is serialized.
        Return Me.BeginInvoke("DeleteSoftwareItems", New Object() {sessionId, softwareObjectIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the item deletion and rethrows any fault.
    ''' </summary>
    Public Sub EndDeleteSoftwareItems(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub DeleteSoftwareItemsAsync(ByVal sessionId As String, ByVal softwareObjectIds() As Item)
        Me.DeleteSoftwareItemsAsync(sessionId, softwareObjectIds, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSoftwareItemsAsync(ByVal sessionId As String, ByVal softwareObjectIds() As Item, ByVal userState As Object)
        ' Sets up the item-deletion completion callback once per proxy.
        If (Me.DeleteSoftwareItemsOperationCompleted Is Nothing) Then
            Me.DeleteSoftwareItemsOperationCompleted = AddressOf Me.OnDeleteSoftwareItemsOperationCompleted
        End If
        ' Completion reaches OnDeleteSoftwareItemsOperationCompleted.
        Me.InvokeAsync("DeleteSoftwareItems", New Object() {sessionId, softwareObjectIds}, Me.DeleteSoftwareItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSoftwareItemsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwareItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Reports outcome without a result, since the operation returns nothing.
            RaiseEvent DeleteSoftwareItemsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' evaluateType carries no nullable marking. As an enum value it is written by its XML
    ''' enumeration name and cannot be sent as nil.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EvaluateSoftwarePolicy(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, ByVal evaluateType As SoftwarePolicyEvaluationType)
        ' Asks the server to evaluate the policy. No result comes back, so any outcome of the
        ' evaluation has to be read through other operations.
        Me.Invoke("EvaluateSoftwarePolicy", New Object() {sessionId, softwarePolicyId, evaluateType})
    End Sub
    
    Public Function BeginEvaluateSoftwarePolicy(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal evaluateType As SoftwarePolicyEvaluationType, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous evaluation request with the same three arguments in the same order.
        Return Me.BeginInvoke("EvaluateSoftwarePolicy", New Object() {sessionId, softwarePolicyId, evaluateType}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of the asynchronous evaluation request.
    ''' </summary>
    Public Sub EndEvaluateSoftwarePolicy(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub EvaluateSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal evaluateType As SoftwarePolicyEvaluationType)
        Me.EvaluateSoftwarePolicyAsync(sessionId, softwarePolicyId, evaluateType, Nothing)
    End Sub
    
    Public Overloads Sub EvaluateSoftwarePolicyAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal evaluateType As SoftwarePolicyEvaluationType, ByVal userState As Object)
        ' Evaluation completion callback, created once and then reused.
        If (Me.EvaluateSoftwarePolicyOperationCompleted Is Nothing) Then
            Me.EvaluateSoftwarePolicyOperationCompleted = AddressOf Me.OnEvaluateSoftwarePolicyOperationCompleted
        End If
        ' Starts evaluation in the background, and completion is signalled through
        ' EvaluateSoftwarePolicyCompleted.
        Me.InvokeAsync("EvaluateSoftwarePolicy", New Object() {sessionId, softwarePolicyId, evaluateType}, Me.EvaluateSoftwarePolicyOperationCompleted, userState)
    End Sub
    
    Private Sub OnEvaluateSoftwarePolicyOperationCompleted(ByVal arg As Object)
        If (Not (Me.EvaluateSoftwarePolicyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only error, cancellation and user state are relayed, since evaluation returns
            ' nothing.
            RaiseEvent EvaluateSoftwarePolicyCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameter shape as DeleteSoftwarePackageGroups, with only the operation name string
    ''' different. Swapping the two strings would quietly call the other server operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EmptySoftwarePackageGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageGroupIds() As String)
        ' Sends the group ids to be emptied. The groups themselves are not named for deletion in
        ' this request.
        Me.Invoke("EmptySoftwarePackageGroups", New Object() {sessionId, softwarePackageGroupIds})
    End Sub
    
    Public Function BeginEmptySoftwarePackageGroups(ByVal sessionId As String, ByVal softwarePackageGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the group emptying call.
        Return Me.BeginInvoke("EmptySoftwarePackageGroups", New Object() {sessionId, softwarePackageGroupIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes an asynchronous emptying call and rethrows any failure.
    ''' </summary>
    Public Sub EndEmptySoftwarePackageGroups(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub EmptySoftwarePackageGroupsAsync(ByVal sessionId As String, ByVal softwarePackageGroupIds() As String)
        Me.EmptySoftwarePackageGroupsAsync(sessionId, softwarePackageGroupIds, Nothing)
    End Sub
    
    Public Overloads Sub EmptySoftwarePackageGroupsAsync(ByVal sessionId As String, ByVal softwarePackageGroupIds() As String, ByVal userState As Object)
        ' Sets up the emptying completion callback on first use.
        If (Me.EmptySoftwarePackageGroupsOperationCompleted Is Nothing) Then
            Me.EmptySoftwarePackageGroupsOperationCompleted = AddressOf Me.OnEmptySoftwarePackageGroupsOperationCompleted
        End If
        ' Name string must match EmptySoftwarePackageGroups, not the similarly shaped delete
        ' operation.
        Me.InvokeAsync("EmptySoftwarePackageGroups", New Object() {sessionId, softwarePackageGroupIds}, Me.EmptySoftwarePackageGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnEmptySoftwarePackageGroupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.EmptySoftwarePackageGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Relays the outcome of the emptying call to subscribers with the original user state.
            RaiseEvent EmptySoftwarePackageGroupsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
