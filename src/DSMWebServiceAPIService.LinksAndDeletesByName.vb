' Exposes nine server operations as calls on a SOAP client proxy: closing a software policy list,
' and linking, unlinking and deleting unit groups, computers and software packages by name. Each
' operation is offered in up to three forms: a blocking call through Invoke, a Begin/End pair
' built on BeginInvoke and EndInvoke, and an event-based Async call. In the event-based form,
' completion passes through a cached delegate into a private handler that raises a Completed
' event. Every form passes the same operation name string, and the base class uses it to find the
' attributed synchronous method's SOAP action, element names and parameter order. None of the
' operations return data, so success means only that no exception or Error was reported.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CloseSoftwarePolicyListResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePolicyList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Takes the handle from OpenSoftwarePolicyList2. The response carries no values; a
        ' failure still surfaces as an exception.
        Me.Invoke("CloseSoftwarePolicyList2", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseSoftwarePolicyList2(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke returns at once. The caller must later pass the returned IAsyncResult to
        ' EndCloseSoftwarePolicyList2, which is where any transport error or SOAP fault surfaces.
        ' The handle is boxed after the session id, in the order the synchronous method declares
        ' them.
        Return Me.BeginInvoke("CloseSoftwarePolicyList2", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseSoftwarePolicyList2(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke blocks until the request started by the Begin call has finished and rethrows
        ' its failure. Its returned object array is discarded because this operation has no output
        ' values.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePolicyList2Async(ByVal sessionId As String, ByVal listHandle As Long)
        ' Passing Nothing as userState leaves the completion event with no way to tell this call
        ' apart from other pending close calls.
        Me.CloseSoftwarePolicyList2Async(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePolicyList2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The completion delegate is created on first use and cached in the field. Later calls
        ' reuse it instead of binding a new delegate each time.
        If (Me.CloseSoftwarePolicyList2OperationCompleted Is Nothing) Then
            Me.CloseSoftwarePolicyList2OperationCompleted = AddressOf Me.OnCloseSoftwarePolicyList2OperationCompleted
        End If
        ' InvokeAsync returns immediately. On completion it calls the cached delegate through the
        ' synchronization context captured at this call, so a UI thread receives the event on that
        ' same thread. A non-null userState identifies this call for CancelAsync, and the
        ' framework rejects a userState that is already in use by another outstanding call.
        Me.InvokeAsync("CloseSoftwarePolicyList2", New Object() {sessionId, listHandle}, Me.CloseSoftwarePolicyList2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once when the asynchronous close finishes, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub OnCloseSoftwarePolicyList2OperationCompleted(ByVal arg As Object)
        ' The event's backing field stays Nothing while no handler is attached. In that case the
        ' outcome, including any error, is dropped without notice.
        If (Not (Me.CloseSoftwarePolicyList2CompletedEvent) Is Nothing) Then
            ' InvokeCompletedEventArgs is the type InvokeAsync hands to its callback. Its Results
            ' array is not used because the close has no output values.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error, Cancelled and UserState are forwarded. A subscriber must check Error, or
            ' call RaiseExceptionIfNecessary, before treating the list as closed.
            RaiseEvent CloseSoftwarePolicyList2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteUnitGroupsResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteUnitGroupsByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupNames() As String)
        ' In the wrapped literal style, both arguments become child elements of a request element
        ' named after the operation. For example, names {"A","B"} are sent as one array element
        ' holding two stringElements items. Because the array is marked nullable, a Nothing array
        ' is written as nil rather than omitted.
        Me.Invoke("DeleteUnitGroupsByName", New Object() {sessionId, unitGroupNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteUnitGroupsByName(ByVal sessionId As String, ByVal unitGroupNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The string must match the attributed synchronous method name exactly, because
        ' BeginInvoke looks up that method's SOAP metadata by name. Renaming one without the other
        ' breaks the call at run time.
        Return Me.BeginInvoke("DeleteUnitGroupsByName", New Object() {sessionId, unitGroupNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteUnitGroupsByName(ByVal asyncResult As System.IAsyncResult)
        ' Call this once for each IAsyncResult. A server fault about unknown or undeletable group
        ' names appears here as an exception.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUnitGroupsByNameAsync(ByVal sessionId As String, ByVal unitGroupNames() As String)
        ' Delegates to the overload below with no userState, so completions of overlapping delete
        ' calls cannot be distinguished.
        Me.DeleteUnitGroupsByNameAsync(sessionId, unitGroupNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUnitGroupsByNameAsync(ByVal sessionId As String, ByVal unitGroupNames() As String, ByVal userState As Object)
        ' Lazily binds the shared completion delegate on the first asynchronous delete. Later
        ' calls reuse the same instance.
        If (Me.DeleteUnitGroupsByNameOperationCompleted Is Nothing) Then
            Me.DeleteUnitGroupsByNameOperationCompleted = AddressOf Me.OnDeleteUnitGroupsByNameOperationCompleted
        End If
        ' An empty names array still sends a request; the proxy does no local check on array
        ' length, duplicates or Nothing entries.
        Me.InvokeAsync("DeleteUnitGroupsByName", New Object() {sessionId, unitGroupNames}, Me.DeleteUnitGroupsByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called from InvokeAsync's completion path with the framework's argument object.
    ''' </summary>
    Private Sub OnDeleteUnitGroupsByNameOperationCompleted(ByVal arg As Object)
        ' Nothing here means no subscriber, so a failed delete goes unnoticed.
        If (Not (Me.DeleteUnitGroupsByNameCompletedEvent) Is Nothing) Then
            ' The cast takes only status information; the operation has no result payload.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any fault from the server. Cancelled is true only when CancelAsync was
            ' called with this call's userState.
            RaiseEvent DeleteUnitGroupsByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="LinkUnitGroupsToUnitGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkUnitGroupsToUnitGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupNames() As String)
        ' unitGroupName is the group that receives the links, and unitGroupNames are the groups
        ' linked under it. Invoke serializes the object array by position, so the order sessionId,
        ' target, members must match the declared parameters.
        Me.Invoke("LinkUnitGroupsToUnitGroupByName", New Object() {sessionId, unitGroupName, unitGroupNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkUnitGroupsToUnitGroupByName(ByVal sessionId As String, ByVal unitGroupName As String, ByVal unitGroupNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Packs the same three values in the same order as the synchronous call, so the request
        ' body is identical.
        Return Me.BeginInvoke("LinkUnitGroupsToUnitGroupByName", New Object() {sessionId, unitGroupName, unitGroupNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkUnitGroupsToUnitGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' Blocks until the link request finishes; a server rejection, such as an unknown group
        ' name, is rethrown here.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkUnitGroupsToUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupName As String, ByVal unitGroupNames() As String)
        ' Forwards with a Nothing userState.
        Me.LinkUnitGroupsToUnitGroupByNameAsync(sessionId, unitGroupName, unitGroupNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkUnitGroupsToUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupName As String, ByVal unitGroupNames() As String, ByVal userState As Object)
        ' The completion delegate is cached on first use and shared by every later asynchronous
        ' link call on this proxy.
        If (Me.LinkUnitGroupsToUnitGroupByNameOperationCompleted Is Nothing) Then
            Me.LinkUnitGroupsToUnitGroupByNameOperationCompleted = AddressOf Me.OnLinkUnitGroupsToUnitGroupByNameOperationCompleted
        End If
        ' The request is sent on a background operation, and completion comes back through the
        ' cached delegate.
        Me.InvokeAsync("LinkUnitGroupsToUnitGroupByName", New Object() {sessionId, unitGroupName, unitGroupNames}, Me.LinkUnitGroupsToUnitGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the framework's completion callback into the public link-completed event.
    ''' </summary>
    Private Sub OnLinkUnitGroupsToUnitGroupByNameOperationCompleted(ByVal arg As Object)
        ' Raising the event is skipped when no handler is attached.
        If (Not (Me.LinkUnitGroupsToUnitGroupByNameCompletedEvent) Is Nothing) Then
            ' Only the status fields of the completion arguments are read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the sender and a status-only argument, and must check Error
            ' before assuming the groups were linked.
            RaiseEvent LinkUnitGroupsToUnitGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="LinkComputersToUnitGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkComputersToUnitGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("computerPropertiesByName", IsNullable:=false)> ByVal arrayOfComputerPropertiesByName() As ComputerPropertiesByName)
        ' Here the group and the computers travel as structured objects rather than plain names.
        ' Each array item is written as a computerPropertiesByName element; the array itself can
        ' be nil, but its items are not marked nil-capable.
        Me.Invoke("LinkComputersToUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayOfComputerPropertiesByName})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkComputersToUnitGroupByName(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayOfComputerPropertiesByName() As ComputerPropertiesByName, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match the synchronous method, because the shared metadata maps
        ' values to elements by position.
        Return Me.BeginInvoke("LinkComputersToUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayOfComputerPropertiesByName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkComputersToUnitGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure from the link request; there is nothing to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkComputersToUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayOfComputerPropertiesByName() As ComputerPropertiesByName)
        ' Uses no userState, so overlapping link calls report through the same event without
        ' identification.
        Me.LinkComputersToUnitGroupByNameAsync(sessionId, unitGroupPropertiesByName, arrayOfComputerPropertiesByName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkComputersToUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayOfComputerPropertiesByName() As ComputerPropertiesByName, ByVal userState As Object)
        ' Binds the completion delegate only once for this proxy instance.
        If (Me.LinkComputersToUnitGroupByNameOperationCompleted Is Nothing) Then
            Me.LinkComputersToUnitGroupByNameOperationCompleted = AddressOf Me.OnLinkComputersToUnitGroupByNameOperationCompleted
        End If
        ' Sends the request without blocking. The event handler later sees the userState passed
        ' here.
        Me.InvokeAsync("LinkComputersToUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayOfComputerPropertiesByName}, Me.LinkComputersToUnitGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion of an asynchronous computer link.
    ''' </summary>
    Private Sub OnLinkComputersToUnitGroupByNameOperationCompleted(ByVal arg As Object)
        ' No subscriber means the result is discarded.
        If (Not (Me.LinkComputersToUnitGroupByNameCompletedEvent) Is Nothing) Then
            ' The framework's completion arguments are cast to read their status fields.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards only error, cancellation and userState, because the operation returns no
            ' values.
            RaiseEvent LinkComputersToUnitGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="UnlinkComputersFromUnitGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkComputersFromUnitGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("computerPropertiesByName", IsNullable:=false)> ByVal arrayOfComputerPropertiesByName() As ComputerPropertiesByName)
        ' Takes the same shapes as the link call; only the operation name and response element
        ' differ. Swapping the strings would silently perform the opposite action.
        Me.Invoke("UnlinkComputersFromUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayOfComputerPropertiesByName})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkComputersFromUnitGroupByName(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayOfComputerPropertiesByName() As ComputerPropertiesByName, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string selects the unlink metadata, so it must stay equal to the synchronous
        ' method's name.
        Return Me.BeginInvoke("UnlinkComputersFromUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayOfComputerPropertiesByName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkComputersFromUnitGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' Completes the unlink and surfaces any fault raised by the server.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkComputersFromUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayOfComputerPropertiesByName() As ComputerPropertiesByName)
        ' Forwards with Nothing as userState.
        Me.UnlinkComputersFromUnitGroupByNameAsync(sessionId, unitGroupPropertiesByName, arrayOfComputerPropertiesByName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkComputersFromUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayOfComputerPropertiesByName() As ComputerPropertiesByName, ByVal userState As Object)
        ' Lazy one-time binding of the unlink completion delegate.
        If (Me.UnlinkComputersFromUnitGroupByNameOperationCompleted Is Nothing) Then
            Me.UnlinkComputersFromUnitGroupByNameOperationCompleted = AddressOf Me.OnUnlinkComputersFromUnitGroupByNameOperationCompleted
        End If
        ' Starts the unlink in the background; completion flows to the handler below.
        Me.InvokeAsync("UnlinkComputersFromUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayOfComputerPropertiesByName}, Me.UnlinkComputersFromUnitGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the asynchronous unlink completion to the public event.
    ''' </summary>
    Private Sub OnUnlinkComputersFromUnitGroupByNameOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached.
        If (Not (Me.UnlinkComputersFromUnitGroupByNameCompletedEvent) Is Nothing) Then
            ' Casts to read the status fields of the completion.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A cancelled or failed unlink is reported through Cancelled and Error rather than
            ' thrown.
            RaiseEvent UnlinkComputersFromUnitGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="UnlinkUnitGroupsFromUnitGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkUnitGroupsFromUnitGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupNames() As String)
        ' Mirrors LinkUnitGroupsToUnitGroupByName: the first name is the parent group and the
        ' array lists the member groups to detach from it, sent as stringElements items.
        Me.Invoke("UnlinkUnitGroupsFromUnitGroupByName", New Object() {sessionId, unitGroupName, unitGroupNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkUnitGroupsFromUnitGroupByName(ByVal sessionId As String, ByVal unitGroupName As String, ByVal unitGroupNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the unlink. The returned IAsyncResult must be handed to the matching End method.
        Return Me.BeginInvoke("UnlinkUnitGroupsFromUnitGroupByName", New Object() {sessionId, unitGroupName, unitGroupNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkUnitGroupsFromUnitGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' Blocks until completion and rethrows any failure.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkUnitGroupsFromUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupName As String, ByVal unitGroupNames() As String)
        ' Forwards with no userState.
        Me.UnlinkUnitGroupsFromUnitGroupByNameAsync(sessionId, unitGroupName, unitGroupNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkUnitGroupsFromUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupName As String, ByVal unitGroupNames() As String, ByVal userState As Object)
        ' Creates the shared delegate once per proxy.
        If (Me.UnlinkUnitGroupsFromUnitGroupByNameOperationCompleted Is Nothing) Then
            Me.UnlinkUnitGroupsFromUnitGroupByNameOperationCompleted = AddressOf Me.OnUnlinkUnitGroupsFromUnitGroupByNameOperationCompleted
        End If
        ' Argument order matches the synchronous method, and completion goes through the cached
        ' delegate.
        Me.InvokeAsync("UnlinkUnitGroupsFromUnitGroupByName", New Object() {sessionId, unitGroupName, unitGroupNames}, Me.UnlinkUnitGroupsFromUnitGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion target for asynchronous group unlinking.
    ''' </summary>
    Private Sub OnUnlinkUnitGroupsFromUnitGroupByNameOperationCompleted(ByVal arg As Object)
        ' No handler attached means the completion is dropped.
        If (Not (Me.UnlinkUnitGroupsFromUnitGroupByNameCompletedEvent) Is Nothing) Then
            ' Only status information is taken from the completion arguments.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get error and cancellation state without any returned data.
            RaiseEvent UnlinkUnitGroupsFromUnitGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="LinkSoftwarePackagesToSoftwarePackageGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSoftwarePackagesToSoftwarePackageGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackage", IsNullable:=false)> ByVal softwarePackages() As SoftwarePackage)
        ' Package entries are serialized as softwarePackage elements inside one array, and the
        ' group is identified by the softwarePackageGroupName string.
        Me.Invoke("LinkSoftwarePackagesToSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwarePackages})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSoftwarePackagesToSoftwarePackageGroupByName(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwarePackages() As SoftwarePackage, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must use the same operation name as the synchronous call so the package array is
        ' serialized with the same element names.
        Return Me.BeginInvoke("LinkSoftwarePackagesToSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwarePackages}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSoftwarePackagesToSoftwarePackageGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows faults from the package link request.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePackagesToSoftwarePackageGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwarePackages() As SoftwarePackage)
        ' Forwards with Nothing as userState.
        Me.LinkSoftwarePackagesToSoftwarePackageGroupByNameAsync(sessionId, softwarePackageGroupName, softwarePackages, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePackagesToSoftwarePackageGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwarePackages() As SoftwarePackage, ByVal userState As Object)
        ' The delegate is bound on first use and reused afterward.
        If (Me.LinkSoftwarePackagesToSoftwarePackageGroupByNameOperationCompleted Is Nothing) Then
            Me.LinkSoftwarePackagesToSoftwarePackageGroupByNameOperationCompleted = AddressOf Me.OnLinkSoftwarePackagesToSoftwarePackageGroupByNameOperationCompleted
        End If
        ' Starts the background request; completion is reported through the handler below.
        Me.InvokeAsync("LinkSoftwarePackagesToSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwarePackages}, Me.LinkSoftwarePackagesToSoftwarePackageGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles completion of an asynchronous package link.
    ''' </summary>
    Private Sub OnLinkSoftwarePackagesToSoftwarePackageGroupByNameOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nobody listens.
        If (Not (Me.LinkSoftwarePackagesToSoftwarePackageGroupByNameCompletedEvent) Is Nothing) Then
            ' Reads the status fields of the completion.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is set when the server refused the link, for example because of a package or
            ' group it does not know.
            RaiseEvent LinkSoftwarePackagesToSoftwarePackageGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="UnlinkSoftwarePackagesFromSoftwarePackageGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSoftwarePackagesFromSoftwarePackageGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackage", IsNullable:=false)> ByVal softwarePackages() As SoftwarePackage)
        ' Same arguments as the package link call. The operation name alone decides whether
        ' packages are added to or removed from the group.
        Me.Invoke("UnlinkSoftwarePackagesFromSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwarePackages})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSoftwarePackagesFromSoftwarePackageGroupByName(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwarePackages() As SoftwarePackage, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name string must stay in step with the synchronous method.
        Return Me.BeginInvoke("UnlinkSoftwarePackagesFromSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwarePackages}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSoftwarePackagesFromSoftwarePackageGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' Completes the asynchronous unlink and rethrows any failure.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwarePackages() As SoftwarePackage)
        ' Forwards with no userState.
        Me.UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameAsync(sessionId, softwarePackageGroupName, softwarePackages, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageGroupName As String, ByVal softwarePackages() As SoftwarePackage, ByVal userState As Object)
        ' One delegate instance serves every asynchronous package unlink on this proxy.
        If (Me.UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameOperationCompleted Is Nothing) Then
            Me.UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameOperationCompleted = AddressOf Me.OnUnlinkSoftwarePackagesFromSoftwarePackageGroupByNameOperationCompleted
        End If
        ' Runs the request in the background; completion arrives through the cached delegate.
        Me.InvokeAsync("UnlinkSoftwarePackagesFromSoftwarePackageGroupByName", New Object() {sessionId, softwarePackageGroupName, softwarePackages}, Me.UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for asynchronous package unlinking.
    ''' </summary>
    Private Sub OnUnlinkSoftwarePackagesFromSoftwarePackageGroupByNameOperationCompleted(ByVal arg As Object)
        ' The completion is ignored when no handler is attached.
        If (Not (Me.UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameCompletedEvent) Is Nothing) Then
            ' Status-only cast; there is nothing else to read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers must check Error to learn whether the packages were actually removed.
            RaiseEvent UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteSoftwarePackagesResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwarePackagesByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackage", IsNullable:=false)> ByVal softwarePackages() As SoftwarePackage)
        ' Unlike the group deletes, packages are sent as structured softwarePackage items rather
        ' than plain name strings. A Nothing array is written as nil.
        Me.Invoke("DeleteSoftwarePackagesByName", New Object() {sessionId, softwarePackages})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteSoftwarePackagesByName(ByVal sessionId As String, ByVal softwarePackages() As SoftwarePackage, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the delete. The IAsyncResult must later reach EndDeleteSoftwarePackagesByName.
        Return Me.BeginInvoke("DeleteSoftwarePackagesByName", New Object() {sessionId, softwarePackages}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteSoftwarePackagesByName(ByVal asyncResult As System.IAsyncResult)
        ' Blocks until the delete finishes and rethrows any fault from the server.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwarePackagesByNameAsync(ByVal sessionId As String, ByVal softwarePackages() As SoftwarePackage)
        ' Forwards to the three-argument overload with Nothing as userState, so overlapping
        ' deletes share one untagged completion.
        Me.DeleteSoftwarePackagesByNameAsync(sessionId, softwarePackages, Nothing)
    End Sub
    
End Class
