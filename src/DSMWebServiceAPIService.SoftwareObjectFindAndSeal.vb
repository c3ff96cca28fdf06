' Client-side SOAP proxy calls for software delivery objects: emptying package procedure groups,
' sealing and unsealing job containers and policies, and looking up a group, procedure group, job
' container or policy by name under a parent. Each operation has a blocking call, a Begin/End pair
' and, for most, an event-based Async pair, and all of them pass the operation name and an
' argument array to the base protocol's Invoke, BeginInvoke or InvokeAsync. The argument order
' must match the method's parameter list, with sessionId first in every call. Event-based calls
' share one lazily created completion delegate per operation, which converts the base class's
' callback into a public Completed event.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EmptySoftwarePackageProcedureGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageProcedureGroupIds() As String)
        ' Invoke finds the SOAP method metadata by this name string, so it must match the method
        ' carrying the SoapDocumentMethod attribute. It serializes the array in order into a
        ' wrapped literal request: a Nothing sessionId or id array is sent as a nil element, and
        ' an empty array as an element with no children. No value is returned, and a server fault
        ' surfaces as a SoapException thrown here.
        Me.Invoke("EmptySoftwarePackageProcedureGroups", New Object() {sessionId, softwarePackageProcedureGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginEmptySoftwarePackageProcedureGroups(ByVal sessionId As String, ByVal softwarePackageProcedureGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later be passed
        ' to EndEmptySoftwarePackageProcedureGroups; callback runs when the response arrives, and
        ' asyncState is handed back through the IAsyncResult.
        Return Me.BeginInvoke("EmptySoftwarePackageProcedureGroups", New Object() {sessionId, softwarePackageProcedureGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndEmptySoftwarePackageProcedureGroups(ByVal asyncResult As System.IAsyncResult)
        ' Blocks until the call started by the Begin method finishes and rethrows any transport or
        ' SOAP error from it. The operation has no return value, so the result array is discarded.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmptySoftwarePackageProcedureGroupsAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupIds() As String)
        ' Convenience overload that passes Nothing as userState. The completion event then carries
        ' no caller token to tell concurrent calls apart.
        Me.EmptySoftwarePackageProcedureGroupsAsync(sessionId, softwarePackageProcedureGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmptySoftwarePackageProcedureGroupsAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupIds() As String, ByVal userState As Object)
        ' The completion delegate is built on the first event-based call and reused by every later
        ' one on this instance, so it is not reallocated per request.
        If (Me.EmptySoftwarePackageProcedureGroupsOperationCompleted Is Nothing) Then
            Me.EmptySoftwarePackageProcedureGroupsOperationCompleted = AddressOf Me.OnEmptySoftwarePackageProcedureGroupsOperationCompleted
        End If
        ' InvokeAsync sends the request in the background and later calls the stored delegate with
        ' an InvokeCompletedEventArgs. userState comes back in the event args and is also the key
        ' that CancelAsync uses to cancel this call.
        Me.InvokeAsync("EmptySoftwarePackageProcedureGroups", New Object() {sessionId, softwarePackageProcedureGroupIds}, Me.EmptySoftwarePackageProcedureGroupsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives completion from the base class and turns it into the public
    ''' EmptySoftwarePackageProcedureGroupsCompleted event.
    ''' </summary>
    Private Sub OnEmptySoftwarePackageProcedureGroupsOperationCompleted(ByVal arg As Object)
        ' The backing delegate of a VB event is Nothing until a handler is added, so this skips
        ' building event args when nobody is listening.
        If (Not (Me.EmptySoftwarePackageProcedureGroupsCompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast
            ' turns the untyped argument back into that type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' This operation returns nothing, so Results is dropped and only the error, the cancel
            ' flag and the caller's token are forwarded.
            RaiseEvent EmptySoftwarePackageProcedureGroupsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SealSoftwareJobContainers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwareJobContainerIds() As String)
        ' Same wire shape as the empty call above. For ids {"a", "b"}, the softwareJobContainerIds
        ' element holds two stringElements children, in array order.
        Me.Invoke("SealSoftwareJobContainers", New Object() {sessionId, softwareJobContainerIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginSealSoftwareJobContainers(ByVal sessionId As String, ByVal softwareJobContainerIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Nonblocking form. Pair each returned IAsyncResult with exactly one
        ' EndSealSoftwareJobContainers call to collect the outcome.
        Return Me.BeginInvoke("SealSoftwareJobContainers", New Object() {sessionId, softwareJobContainerIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSealSoftwareJobContainers(ByVal asyncResult As System.IAsyncResult)
        ' Any fault from the seal request is rethrown here, not in the Begin call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SealSoftwareJobContainersAsync(ByVal sessionId As String, ByVal softwareJobContainerIds() As String)
        ' Forwards to the full overload with a Nothing token.
        Me.SealSoftwareJobContainersAsync(sessionId, softwareJobContainerIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SealSoftwareJobContainersAsync(ByVal sessionId As String, ByVal softwareJobContainerIds() As String, ByVal userState As Object)
        ' Lazy one-time creation of the seal completion delegate, shared by every event-based seal
        ' call.
        If (Me.SealSoftwareJobContainersOperationCompleted Is Nothing) Then
            Me.SealSoftwareJobContainersOperationCompleted = AddressOf Me.OnSealSoftwareJobContainersOperationCompleted
        End If
        ' The request runs in the background, and completion arrives through
        ' OnSealSoftwareJobContainersOperationCompleted.
        Me.InvokeAsync("SealSoftwareJobContainers", New Object() {sessionId, softwareJobContainerIds}, Me.SealSoftwareJobContainersOperationCompleted, userState)
    End Sub
    
    Private Sub OnSealSoftwareJobContainersOperationCompleted(ByVal arg As Object)
        ' Without subscribers the completion is silently ignored, including any error it carries.
        If (Not (Me.SealSoftwareJobContainersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' An error from the server is delivered as the Error property of the event args, not
            ' thrown, so handlers must check it.
            RaiseEvent SealSoftwareJobContainersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SealSoftwarePolicies(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePolicyIds() As String)
        ' Sends policy ids the same way as job container ids: each entry becomes a stringElements
        ' child, and Nothing becomes a nil array element.
        Me.Invoke("SealSoftwarePolicies", New Object() {sessionId, softwarePolicyIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginSealSoftwarePolicies(ByVal sessionId As String, ByVal softwarePolicyIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the policy seal. The IAsyncResult identifies this particular request for
        ' the matching End call.
        Return Me.BeginInvoke("SealSoftwarePolicies", New Object() {sessionId, softwarePolicyIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSealSoftwarePolicies(ByVal asyncResult As System.IAsyncResult)
        ' Blocks until the seal completes and rethrows its failure, if any.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SealSoftwarePoliciesAsync(ByVal sessionId As String, ByVal softwarePolicyIds() As String)
        ' No userState, so handlers cannot tell this call from other concurrent policy seal calls.
        Me.SealSoftwarePoliciesAsync(sessionId, softwarePolicyIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SealSoftwarePoliciesAsync(ByVal sessionId As String, ByVal softwarePolicyIds() As String, ByVal userState As Object)
        ' The delegate is created once per instance. Later calls find it set and skip the
        ' assignment.
        If (Me.SealSoftwarePoliciesOperationCompleted Is Nothing) Then
            Me.SealSoftwarePoliciesOperationCompleted = AddressOf Me.OnSealSoftwarePoliciesOperationCompleted
        End If
        ' The userState passed here reappears as UserState on the completion event.
        Me.InvokeAsync("SealSoftwarePolicies", New Object() {sessionId, softwarePolicyIds}, Me.SealSoftwarePoliciesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSealSoftwarePoliciesOperationCompleted(ByVal arg As Object)
        ' Raise only when a handler exists, because VB leaves the hidden event field Nothing
        ' otherwise.
        If (Not (Me.SealSoftwarePoliciesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Void operation: the event carries only the error, the cancel flag and the token.
            RaiseEvent SealSoftwarePoliciesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnsealSoftwareJobContainers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwareJobContainerIds() As String)
        ' Reverse of SealSoftwareJobContainers, sent with the identical argument layout of session
        ' first, then the id array.
        Me.Invoke("UnsealSoftwareJobContainers", New Object() {sessionId, softwareJobContainerIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnsealSoftwareJobContainers(ByVal sessionId As String, ByVal softwareJobContainerIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the unseal without blocking, and EndUnsealSoftwareJobContainers must receive the
        ' returned handle.
        Return Me.BeginInvoke("UnsealSoftwareJobContainers", New Object() {sessionId, softwareJobContainerIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnsealSoftwareJobContainers(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the unseal and rethrows any error raised during it.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnsealSoftwareJobContainersAsync(ByVal sessionId As String, ByVal softwareJobContainerIds() As String)
        ' Token-less overload of the event-based unseal.
        Me.UnsealSoftwareJobContainersAsync(sessionId, softwareJobContainerIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnsealSoftwareJobContainersAsync(ByVal sessionId As String, ByVal softwareJobContainerIds() As String, ByVal userState As Object)
        ' First event-based unseal call stores the completion delegate, and all later calls reuse
        ' it.
        If (Me.UnsealSoftwareJobContainersOperationCompleted Is Nothing) Then
            Me.UnsealSoftwareJobContainersOperationCompleted = AddressOf Me.OnUnsealSoftwareJobContainersOperationCompleted
        End If
        ' Completion comes back through the stored delegate rather than a callback supplied by the
        ' caller.
        Me.InvokeAsync("UnsealSoftwareJobContainers", New Object() {sessionId, softwareJobContainerIds}, Me.UnsealSoftwareJobContainersOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnsealSoftwareJobContainersOperationCompleted(ByVal arg As Object)
        ' Skips the work when no one has subscribed to UnsealSoftwareJobContainersCompleted.
        If (Not (Me.UnsealSoftwareJobContainersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base completion in plain AsyncCompletedEventArgs because there is no
            ' result to expose.
            RaiseEvent UnsealSoftwareJobContainersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnsealSoftwarePolicies(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePolicyIds() As String)
        ' Unseals policies, mirroring SealSoftwarePolicies in argument order and in how null and
        ' empty arrays are serialized.
        Me.Invoke("UnsealSoftwarePolicies", New Object() {sessionId, softwarePolicyIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnsealSoftwarePolicies(ByVal sessionId As String, ByVal softwarePolicyIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the policy unseal, with the standard callback and state pair.
        Return Me.BeginInvoke("UnsealSoftwarePolicies", New Object() {sessionId, softwarePolicyIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnsealSoftwarePolicies(ByVal asyncResult As System.IAsyncResult)
        ' Completes the policy unseal and surfaces any fault as an exception.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnsealSoftwarePoliciesAsync(ByVal sessionId As String, ByVal softwarePolicyIds() As String)
        ' Delegates to the full overload with a Nothing token.
        Me.UnsealSoftwarePoliciesAsync(sessionId, softwarePolicyIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnsealSoftwarePoliciesAsync(ByVal sessionId As String, ByVal softwarePolicyIds() As String, ByVal userState As Object)
        ' Lazily binds the completion handler the first time this operation runs asynchronously.
        If (Me.UnsealSoftwarePoliciesOperationCompleted Is Nothing) Then
            Me.UnsealSoftwarePoliciesOperationCompleted = AddressOf Me.OnUnsealSoftwarePoliciesOperationCompleted
        End If
        ' The token is stored with the pending call and returned in the completion event.
        Me.InvokeAsync("UnsealSoftwarePolicies", New Object() {sessionId, softwarePolicyIds}, Me.UnsealSoftwarePoliciesOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnsealSoftwarePoliciesOperationCompleted(ByVal arg As Object)
        ' An unhandled completion is dropped, and so is any error it holds.
        If (Not (Me.UnsealSoftwarePoliciesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the public event with only status data, since unseal has no return value.
            RaiseEvent UnsealSoftwarePoliciesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentSoftwarePackageGroupId As String, ByVal parentSoftwarePackageGroupScope As SoftwarePackageGroupScope, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupName As String) As <System.Xml.Serialization.XmlElementAttribute("FindSoftwarePackageGroupReturn", IsNullable:=true)> String
        ' Four values go out in order. The scope is an enum value type, so it is always
        ' serialized, while the id and name strings are sent as nil when Nothing. Invoke returns
        ' the response's output values as an object array.
        Dim results() As Object = Me.Invoke("FindSoftwarePackageGroup", New Object() {sessionId, parentSoftwarePackageGroupId, parentSoftwarePackageGroupScope, softwarePackageGroupName})
        ' The single output is the FindSoftwarePackageGroupReturn element. Because it is nullable,
        ' a nil reply comes back as Nothing, which CType passes through as a Nothing string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginFindSoftwarePackageGroup(ByVal sessionId As String, ByVal parentSoftwarePackageGroupId As String, ByVal parentSoftwarePackageGroupScope As SoftwarePackageGroupScope, ByVal softwarePackageGroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the lookup without blocking, and the found id is read later through
        ' EndFindSoftwarePackageGroup.
        Return Me.BeginInvoke("FindSoftwarePackageGroup", New Object() {sessionId, parentSoftwarePackageGroupId, parentSoftwarePackageGroupScope, softwarePackageGroupName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke waits for the reply and rethrows errors; on success its array holds the
        ' deserialized return value at index 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as the blocking call, so both paths return the same string for the same
        ' reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal parentSoftwarePackageGroupId As String, ByVal parentSoftwarePackageGroupScope As SoftwarePackageGroupScope, ByVal softwarePackageGroupName As String)
        ' Overload with no caller token.
        Me.FindSoftwarePackageGroupAsync(sessionId, parentSoftwarePackageGroupId, parentSoftwarePackageGroupScope, softwarePackageGroupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal parentSoftwarePackageGroupId As String, ByVal parentSoftwarePackageGroupScope As SoftwarePackageGroupScope, ByVal softwarePackageGroupName As String, ByVal userState As Object)
        ' One completion delegate per instance for group lookups, created on first use.
        If (Me.FindSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.FindSoftwarePackageGroupOperationCompleted = AddressOf Me.OnFindSoftwarePackageGroupOperationCompleted
        End If
        ' The same four arguments, in the same order, as the blocking call.
        Me.InvokeAsync("FindSoftwarePackageGroup", New Object() {sessionId, parentSoftwarePackageGroupId, parentSoftwarePackageGroupScope, softwarePackageGroupName}, Me.FindSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        ' Checks for listeners before building the typed event args.
        If (Not (Me.FindSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the void operations, the raw Results array is passed through so the typed
            ' args object can expose the returned string alongside the error and cancel status.
            RaiseEvent FindSoftwarePackageGroupCompleted(Me, New FindSoftwarePackageGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindSoftwarePackageProcedureGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentSoftwarePackageProcedureGroupId As String, ByVal parentSoftwarePackageProcedureGroupScope As SoftwarePackageProcedureGroupScope, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupName As String) As <System.Xml.Serialization.XmlElementAttribute("FindSoftwarePackageProcedureGroupReturn", IsNullable:=true)> String
        ' Lookup of a procedure group by name beneath a parent. Its scope enum is always
        ' serialized, even at its default value.
        Dim results() As Object = Me.Invoke("FindSoftwarePackageProcedureGroup", New Object() {sessionId, parentSoftwarePackageProcedureGroupId, parentSoftwarePackageProcedureGroupScope, softwarePackageProcedureGroupName})
        ' Index 0 is the FindSoftwarePackageProcedureGroupReturn value, and a nil element yields
        ' Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginFindSoftwarePackageProcedureGroup(ByVal sessionId As String, ByVal parentSoftwarePackageProcedureGroupId As String, ByVal parentSoftwarePackageProcedureGroupScope As SoftwarePackageProcedureGroupScope, ByVal softwarePackageProcedureGroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Nonblocking start, which needs a matching EndFindSoftwarePackageProcedureGroup call to
        ' get the result.
        Return Me.BeginInvoke("FindSoftwarePackageProcedureGroup", New Object() {sessionId, parentSoftwarePackageProcedureGroupId, parentSoftwarePackageProcedureGroupScope, softwarePackageProcedureGroupName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindSoftwarePackageProcedureGroup(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the reply arrives and rethrows any fault before the result is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the single return value as in the blocking form.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal parentSoftwarePackageProcedureGroupId As String, ByVal parentSoftwarePackageProcedureGroupScope As SoftwarePackageProcedureGroupScope, ByVal softwarePackageProcedureGroupName As String)
        ' Passes Nothing as the token to the full overload.
        Me.FindSoftwarePackageProcedureGroupAsync(sessionId, parentSoftwarePackageProcedureGroupId, parentSoftwarePackageProcedureGroupScope, softwarePackageProcedureGroupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal parentSoftwarePackageProcedureGroupId As String, ByVal parentSoftwarePackageProcedureGroupScope As SoftwarePackageProcedureGroupScope, ByVal softwarePackageProcedureGroupName As String, ByVal userState As Object)
        ' Lazy creation of the completion delegate for procedure group lookups.
        If (Me.FindSoftwarePackageProcedureGroupOperationCompleted Is Nothing) Then
            Me.FindSoftwarePackageProcedureGroupOperationCompleted = AddressOf Me.OnFindSoftwarePackageProcedureGroupOperationCompleted
        End If
        ' Starts the background lookup, and the reply is routed to
        ' OnFindSoftwarePackageProcedureGroupOperationCompleted.
        Me.InvokeAsync("FindSoftwarePackageProcedureGroup", New Object() {sessionId, parentSoftwarePackageProcedureGroupId, parentSoftwarePackageProcedureGroupScope, softwarePackageProcedureGroupName}, Me.FindSoftwarePackageProcedureGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindSoftwarePackageProcedureGroupOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when the event has no handlers.
        If (Not (Me.FindSoftwarePackageProcedureGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Results so subscribers can read the found id from the typed event args.
            RaiseEvent FindSoftwarePackageProcedureGroupCompleted(Me, New FindSoftwarePackageProcedureGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindSoftwareJobContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentSoftwareJobContainerId As String, ByVal parentSoftwareJobContainerScope As SoftwareJobContainerScope, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerName As String) As <System.Xml.Serialization.XmlElementAttribute("FindSoftwareJobContainerReturn", IsNullable:=true)> String
        ' Job container lookup: session, parent id, parent scope and name are sent in that order.
        Dim results() As Object = Me.Invoke("FindSoftwareJobContainer", New Object() {sessionId, parentSoftwareJobContainerId, parentSoftwareJobContainerScope, softwareJobContainerName})
        ' Returns the FindSoftwareJobContainerReturn value, or Nothing when the reply carries a
        ' nil element.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginFindSoftwareJobContainer(ByVal sessionId As String, ByVal parentSoftwareJobContainerId As String, ByVal parentSoftwareJobContainerScope As SoftwareJobContainerScope, ByVal softwareJobContainerName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Background form of the container lookup.
        Return Me.BeginInvoke("FindSoftwareJobContainer", New Object() {sessionId, parentSoftwareJobContainerId, parentSoftwareJobContainerScope, softwareJobContainerName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindSoftwareJobContainer(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the lookup and rethrows any failure before index 0 is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking form.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindSoftwareJobContainerAsync(ByVal sessionId As String, ByVal parentSoftwareJobContainerId As String, ByVal parentSoftwareJobContainerScope As SoftwareJobContainerScope, ByVal softwareJobContainerName As String)
        ' Token-less overload.
        Me.FindSoftwareJobContainerAsync(sessionId, parentSoftwareJobContainerId, parentSoftwareJobContainerScope, softwareJobContainerName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindSoftwareJobContainerAsync(ByVal sessionId As String, ByVal parentSoftwareJobContainerId As String, ByVal parentSoftwareJobContainerScope As SoftwareJobContainerScope, ByVal softwareJobContainerName As String, ByVal userState As Object)
        ' Created once and reused across container lookups.
        If (Me.FindSoftwareJobContainerOperationCompleted Is Nothing) Then
            Me.FindSoftwareJobContainerOperationCompleted = AddressOf Me.OnFindSoftwareJobContainerOperationCompleted
        End If
        ' The argument array mirrors the blocking call exactly.
        Me.InvokeAsync("FindSoftwareJobContainer", New Object() {sessionId, parentSoftwareJobContainerId, parentSoftwareJobContainerScope, softwareJobContainerName}, Me.FindSoftwareJobContainerOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindSoftwareJobContainerOperationCompleted(ByVal arg As Object)
        ' Skips raising when there are no subscribers.
        If (Not (Me.FindSoftwareJobContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is kept so the typed args can expose the looked-up container id.
            RaiseEvent FindSoftwareJobContainerCompleted(Me, New FindSoftwareJobContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindSoftwarePolicy(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentSoftwarePolicyId As String, ByVal parentSoftwarePolicyScope As SoftwarePolicyScope, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyName As String) As <System.Xml.Serialization.XmlElementAttribute("FindSoftwarePolicyReturn", IsNullable:=true)> String
        ' Policy lookup under a parent policy and scope, with the same argument order as the other
        ' find calls.
        Dim results() As Object = Me.Invoke("FindSoftwarePolicy", New Object() {sessionId, parentSoftwarePolicyId, parentSoftwarePolicyScope, softwarePolicyName})
        ' A nil FindSoftwarePolicyReturn element comes back as Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginFindSoftwarePolicy(ByVal sessionId As String, ByVal parentSoftwarePolicyId As String, ByVal parentSoftwarePolicyScope As SoftwarePolicyScope, ByVal softwarePolicyName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the policy lookup without blocking the caller.
        Return Me.BeginInvoke("FindSoftwarePolicy", New Object() {sessionId, parentSoftwarePolicyId, parentSoftwarePolicyScope, softwarePolicyName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFindSoftwarePolicy(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the policy lookup to finish and rethrows its error, if one occurred.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the returned policy id exactly as FindSoftwarePolicy does.
        Return CType(results(0),String)
    End Function
    
End Class
