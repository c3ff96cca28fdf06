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
    Public Sub AbortDeploymentJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal jobId As Long)
        ' Invoke finds this method's SoapDocumentMethodAttribute by the name passed, so the string
        ' must stay equal to the method name. Array elements map to parameters by position, so
        ' sessionId must come first and jobId second. The empty action string sends an empty
        ' SOAPAction header, and a SOAP fault is thrown as a SoapException.
        Me.Invoke("AbortDeploymentJob", New Object() {sessionId, jobId})
    End Sub
    
    '''<remarks/>
    Public Function BeginAbortDeploymentJob(ByVal sessionId As String, ByVal jobId As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns the handle that
        ' EndAbortDeploymentJob needs. The callback runs when the reply arrives, and asyncState is
        ' available to it through the IAsyncResult.
        Return Me.BeginInvoke("AbortDeploymentJob", New Object() {sessionId, jobId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndAbortDeploymentJob(ByVal asyncResult As System.IAsyncResult)
        ' Blocks until the request started by BeginAbortDeploymentJob finishes. A fault or
        ' transport error from that request is raised here, not in the Begin call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AbortDeploymentJobAsync(ByVal sessionId As String, ByVal jobId As Long)
        ' Passing Nothing as userState means completions of concurrent calls cannot be told apart
        ' by UserState, and CancelAsync cannot target them.
        Me.AbortDeploymentJobAsync(sessionId, jobId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AbortDeploymentJobAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal userState As Object)
        ' The callback delegate is created only on the first call and kept in a member, so later
        ' calls reuse the same instance.
        If (Me.AbortDeploymentJobOperationCompleted Is Nothing) Then
            Me.AbortDeploymentJobOperationCompleted = AddressOf Me.OnAbortDeploymentJobOperationCompleted
        End If
        ' InvokeAsync reports completion through the caller's synchronization context, so a call
        ' made on a UI thread raises its Completed event on that thread. Errors are not thrown
        ' here; they arrive in the event args' Error property.
        Me.InvokeAsync("AbortDeploymentJob", New Object() {sessionId, jobId}, Me.AbortDeploymentJobOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The argument is typed Object because it arrives through the stored callback delegate; it is
    ''' always the InvokeCompletedEventArgs built by the base class.
    ''' </summary>
    Private Sub OnAbortDeploymentJobOperationCompleted(ByVal arg As Object)
        ' AbortDeploymentJobCompletedEvent is the event's backing delegate. When no handler is
        ' attached, the completion, including any error, is dropped without the cast or the
        ' allocation.
        If (Not (Me.AbortDeploymentJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation returns nothing, so plain AsyncCompletedEventArgs carries only the
            ' error, the cancellation flag and the user state; invokeArgs.Results is discarded.
            RaiseEvent AbortDeploymentJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub RetryDeploymentJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal jobId As Long, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("machineCredentialsArray", IsNullable:=false)> ByVal arrayOfTargetMachines() As MachineCredentials)
        ' arrayOfTargetMachines is wrapped in one element that is sent as nil when the array is
        ' Nothing. Each entry becomes a machineCredentialsArray child, and IsNullable false means
        ' entries are not written as nil elements. The argument order here must match the
        ' parameter order.
        Me.Invoke("RetryDeploymentJob", New Object() {sessionId, jobId, arrayOfTargetMachines})
    End Sub
    
    '''<remarks/>
    Public Function BeginRetryDeploymentJob(ByVal sessionId As String, ByVal jobId As Long, ByVal arrayOfTargetMachines() As MachineCredentials, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same argument order as RetryDeploymentJob: sessionId, jobId, then the target
        ' array. Reordering it would pair values with the wrong parameter metadata when the
        ' request is serialized.
        Return Me.BeginInvoke("RetryDeploymentJob", New Object() {sessionId, jobId, arrayOfTargetMachines}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndRetryDeploymentJob(ByVal asyncResult As System.IAsyncResult)
        ' Must receive the exact IAsyncResult that BeginRetryDeploymentJob returned. Any failure
        ' of the retry request surfaces here as an exception.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RetryDeploymentJobAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal arrayOfTargetMachines() As MachineCredentials)
        ' Forwards to the full overload with no user state.
        Me.RetryDeploymentJobAsync(sessionId, jobId, arrayOfTargetMachines, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RetryDeploymentJobAsync(ByVal sessionId As String, ByVal jobId As Long, ByVal arrayOfTargetMachines() As MachineCredentials, ByVal userState As Object)
        ' Uses the same lazy delegate caching as the abort operation, but in its own member, so
        ' each operation's completion reaches its own handler.
        If (Me.RetryDeploymentJobOperationCompleted Is Nothing) Then
            Me.RetryDeploymentJobOperationCompleted = AddressOf Me.OnRetryDeploymentJobOperationCompleted
        End If
        ' The operation name is the synchronous method's name, not a wire name, and the array
        ' order mirrors that method's signature.
        Me.InvokeAsync("RetryDeploymentJob", New Object() {sessionId, jobId, arrayOfTargetMachines}, Me.RetryDeploymentJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnRetryDeploymentJobOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the outcome of the retry, including failure, is not reported
        ' anywhere.
        If (Not (Me.RetryDeploymentJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is Nothing on success. Handlers should check Error and Cancelled before
            ' treating the retry as accepted.
            RaiseEvent RetryDeploymentJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="ExportSoftwarePkgResponse", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ExportSoftwarePackage(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePkgId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pkgProperties As ExportSoftwarePkgProperties)
        ' ResponseElementName makes the serializer expect a reply wrapper named
        ' ExportSoftwarePkgResponse rather than the default ExportSoftwarePackageResponse.
        ' Renaming that attribute value would make the reply unreadable. All three arguments are
        ' IsNullable and are sent as nil elements when Nothing.
        Me.Invoke("ExportSoftwarePackage", New Object() {sessionId, softwarePkgId, pkgProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginExportSoftwarePackage(ByVal sessionId As String, ByVal softwarePkgId As String, ByVal pkgProperties As ExportSoftwarePkgProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns immediately. Pass the returned handle to EndExportSoftwarePackage, usually from
        ' inside the callback.
        Return Me.BeginInvoke("ExportSoftwarePackage", New Object() {sessionId, softwarePkgId, pkgProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndExportSoftwarePackage(ByVal asyncResult As System.IAsyncResult)
        ' The export reply carries no value for this method, so the EndInvoke result array is
        ' ignored and only a raised error matters.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ExportSoftwarePackageAsync(ByVal sessionId As String, ByVal softwarePkgId As String, ByVal pkgProperties As ExportSoftwarePkgProperties)
        ' Forwards with Nothing as userState.
        Me.ExportSoftwarePackageAsync(sessionId, softwarePkgId, pkgProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ExportSoftwarePackageAsync(ByVal sessionId As String, ByVal softwarePkgId As String, ByVal pkgProperties As ExportSoftwarePkgProperties, ByVal userState As Object)
        ' Wires OnExportSoftwarePackageOperationCompleted the first time an export-by-id call is
        ' made asynchronously.
        If (Me.ExportSoftwarePackageOperationCompleted Is Nothing) Then
            Me.ExportSoftwarePackageOperationCompleted = AddressOf Me.OnExportSoftwarePackageOperationCompleted
        End If
        ' The string must be ExportSoftwarePackage, the method name, because the base class finds
        ' the SOAP metadata by method name rather than by the ExportSoftwarePkg element names.
        Me.InvokeAsync("ExportSoftwarePackage", New Object() {sessionId, softwarePkgId, pkgProperties}, Me.ExportSoftwarePackageOperationCompleted, userState)
    End Sub
    
    Private Sub OnExportSoftwarePackageOperationCompleted(ByVal arg As Object)
        ' The backing delegate check avoids raising an event nobody listens to.
        If (Not (Me.ExportSoftwarePackageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when CancelAsync was called with this call's userState; Error then
            ' carries no server fault.
            RaiseEvent ExportSoftwarePackageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="ExportSoftwarePkgByNameResponse", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ExportSoftwarePackageByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePkgName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageVersion As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pkgProperties As ExportSoftwarePkgProperties)
        ' Identifies the package by name and version instead of by id. Both strings are sent as
        ' nil elements when Nothing, and the reply is expected under
        ' ExportSoftwarePkgByNameResponse.
        Me.Invoke("ExportSoftwarePackageByName", New Object() {sessionId, softwarePkgName, softwarePackageVersion, pkgProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginExportSoftwarePackageByName(ByVal sessionId As String, ByVal softwarePkgName As String, ByVal softwarePackageVersion As String, ByVal pkgProperties As ExportSoftwarePkgProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order sessionId, name, version, properties must match the synchronous method,
        ' because the base class serializes by position.
        Return Me.BeginInvoke("ExportSoftwarePackageByName", New Object() {sessionId, softwarePkgName, softwarePackageVersion, pkgProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndExportSoftwarePackageByName(ByVal asyncResult As System.IAsyncResult)
        ' Raises any fault from the by-name export started by BeginExportSoftwarePackageByName.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ExportSoftwarePackageByNameAsync(ByVal sessionId As String, ByVal softwarePkgName As String, ByVal softwarePackageVersion As String, ByVal pkgProperties As ExportSoftwarePkgProperties)
        ' Forwards with Nothing as userState.
        Me.ExportSoftwarePackageByNameAsync(sessionId, softwarePkgName, softwarePackageVersion, pkgProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ExportSoftwarePackageByNameAsync(ByVal sessionId As String, ByVal softwarePkgName As String, ByVal softwarePackageVersion As String, ByVal pkgProperties As ExportSoftwarePkgProperties, ByVal userState As Object)
        ' Uses a member separate from the by-id export, so the two operations never share a
        ' completion handler.
        If (Me.ExportSoftwarePackageByNameOperationCompleted Is Nothing) Then
            Me.ExportSoftwarePackageByNameOperationCompleted = AddressOf Me.OnExportSoftwarePackageByNameOperationCompleted
        End If
        ' The name string must match ExportSoftwarePackageByName, and the four values keep the
        ' synchronous parameter order.
        Me.InvokeAsync("ExportSoftwarePackageByName", New Object() {sessionId, softwarePkgName, softwarePackageVersion, pkgProperties}, Me.ExportSoftwarePackageByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnExportSoftwarePackageByNameOperationCompleted(ByVal arg As Object)
        ' Without subscribers the completion is dropped.
        If (Not (Me.ExportSoftwarePackageByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only status is reported, because the operation has no return value.
            RaiseEvent ExportSoftwarePackageByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteUnitGroupsResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteUnitGroups2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionid As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupIds() As String, ByVal forceDelete As Boolean, ByVal objectType As LinkedObjectTypeRequired)
        ' Deletes unit groups by id. The reply wrapper is named DeleteUnitGroupsResponse2, not the
        ' default DeleteUnitGroups2Response. Each id is written as a stringElements child, a
        ' Nothing array goes out as nil, and forceDelete, a Boolean, is always sent.
        Me.Invoke("DeleteUnitGroups2", New Object() {sessionid, unitGroupIds, forceDelete, objectType})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteUnitGroups2(ByVal sessionid As String, ByVal unitGroupIds() As String, ByVal forceDelete As Boolean, ByVal objectType As LinkedObjectTypeRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Takes the same four arguments in the same order as DeleteUnitGroups2, plus the callback
        ' and state.
        Return Me.BeginInvoke("DeleteUnitGroups2", New Object() {sessionid, unitGroupIds, forceDelete, objectType}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteUnitGroups2(ByVal asyncResult As System.IAsyncResult)
        ' Surfaces any failure of the delete; on success nothing is returned.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUnitGroups2Async(ByVal sessionid As String, ByVal unitGroupIds() As String, ByVal forceDelete As Boolean, ByVal objectType As LinkedObjectTypeRequired)
        ' Forwards with Nothing as userState.
        Me.DeleteUnitGroups2Async(sessionid, unitGroupIds, forceDelete, objectType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUnitGroups2Async(ByVal sessionid As String, ByVal unitGroupIds() As String, ByVal forceDelete As Boolean, ByVal objectType As LinkedObjectTypeRequired, ByVal userState As Object)
        ' Creates and caches the delegate on first use.
        If (Me.DeleteUnitGroups2OperationCompleted Is Nothing) Then
            Me.DeleteUnitGroups2OperationCompleted = AddressOf Me.OnDeleteUnitGroups2OperationCompleted
        End If
        ' The array reference and flags are packed in the synchronous parameter order before
        ' dispatch.
        Me.InvokeAsync("DeleteUnitGroups2", New Object() {sessionid, unitGroupIds, forceDelete, objectType}, Me.DeleteUnitGroups2OperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUnitGroups2OperationCompleted(ByVal arg As Object)
        ' No handler attached means the delete result is not observed.
        If (Not (Me.DeleteUnitGroups2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers learn of failure only through Error, since no data comes back.
            RaiseEvent DeleteUnitGroups2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteUnitGroupsByNameResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteUnitGroupsByName2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionid As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupNames() As String, ByVal forceDelete As Boolean, ByVal objectType As LinkedObjectTypeRequired)
        ' Deletes unit groups by name instead of id. The reply wrapper is
        ' DeleteUnitGroupsByNameResponse2 rather than DeleteUnitGroupsByName2Response, and the
        ' names use the same stringElements item naming as the id variant.
        Me.Invoke("DeleteUnitGroupsByName2", New Object() {sessionid, unitGroupNames, forceDelete, objectType})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteUnitGroupsByName2(ByVal sessionid As String, ByVal unitGroupNames() As String, ByVal forceDelete As Boolean, ByVal objectType As LinkedObjectTypeRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order matches DeleteUnitGroupsByName2.
        Return Me.BeginInvoke("DeleteUnitGroupsByName2", New Object() {sessionid, unitGroupNames, forceDelete, objectType}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteUnitGroupsByName2(ByVal asyncResult As System.IAsyncResult)
        ' Surfaces any fault from the by-name delete.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUnitGroupsByName2Async(ByVal sessionid As String, ByVal unitGroupNames() As String, ByVal forceDelete As Boolean, ByVal objectType As LinkedObjectTypeRequired)
        ' Forwards with Nothing as userState.
        Me.DeleteUnitGroupsByName2Async(sessionid, unitGroupNames, forceDelete, objectType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUnitGroupsByName2Async(ByVal sessionid As String, ByVal unitGroupNames() As String, ByVal forceDelete As Boolean, ByVal objectType As LinkedObjectTypeRequired, ByVal userState As Object)
        ' Uses its own cached delegate, distinct from the delete-by-id member.
        If (Me.DeleteUnitGroupsByName2OperationCompleted Is Nothing) Then
            Me.DeleteUnitGroupsByName2OperationCompleted = AddressOf Me.OnDeleteUnitGroupsByName2OperationCompleted
        End If
        ' The string matches the method name, so the base class picks up the
        ' DeleteUnitGroupsByNameResponse2 reply wrapper from its attribute.
        Me.InvokeAsync("DeleteUnitGroupsByName2", New Object() {sessionid, unitGroupNames, forceDelete, objectType}, Me.DeleteUnitGroupsByName2OperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUnitGroupsByName2OperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached.
        If (Not (Me.DeleteUnitGroupsByName2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Reports only error, cancellation and user state.
            RaiseEvent DeleteUnitGroupsByName2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateSoftwareJobContainerResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwareJobContainer3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarejobContainer3 As CreateSoftwareJobContainerProperties3) As <System.Xml.Serialization.XmlElementAttribute("softwareJobContainerId", IsNullable:=true)> String
        ' The single return value, the softwareJobContainerId element, is in results(0). Because
        ' that element is IsNullable, a nil reply yields Nothing.
        Dim results() As Object = Me.Invoke("CreateSoftwareJobContainer3", New Object() {sessionId, softwarejobContainer3})
        ' CType of Nothing to String gives Nothing, so callers must handle a missing id rather
        ' than expect an exception.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwareJobContainer3(ByVal sessionId As String, ByVal softwarejobContainer3 As CreateSoftwareJobContainerProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts container creation without blocking; the id is obtained later from
        ' EndCreateSoftwareJobContainer3.
        Return Me.BeginInvoke("CreateSoftwareJobContainer3", New Object() {sessionId, softwarejobContainer3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwareJobContainer3(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke blocks until the reply arrives and throws on a fault before any result is
        ' read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Extracts the new container id the same way as the synchronous method.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwareJobContainer3Async(ByVal sessionId As String, ByVal softwarejobContainer3 As CreateSoftwareJobContainerProperties3)
        ' Forwards with Nothing as userState.
        Me.CreateSoftwareJobContainer3Async(sessionId, softwarejobContainer3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwareJobContainer3Async(ByVal sessionId As String, ByVal softwarejobContainer3 As CreateSoftwareJobContainerProperties3, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.CreateSoftwareJobContainer3OperationCompleted Is Nothing) Then
            Me.CreateSoftwareJobContainer3OperationCompleted = AddressOf Me.OnCreateSoftwareJobContainer3OperationCompleted
        End If
        ' The request carries the session and the creation properties in the synchronous parameter
        ' order.
        Me.InvokeAsync("CreateSoftwareJobContainer3", New Object() {sessionId, softwarejobContainer3}, Me.CreateSoftwareJobContainer3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike the status-only handlers, this one keeps the reply data for subscribers.
    ''' </summary>
    Private Sub OnCreateSoftwareJobContainer3OperationCompleted(ByVal arg As Object)
        ' With no subscriber, the new container id is lost for this call.
        If (Not (Me.CreateSoftwareJobContainer3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Results is passed on so subscribers can read the created id from the
            ' specialised event args.
            RaiseEvent CreateSoftwareJobContainer3Completed(Me, New CreateSoftwareJobContainer3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSoftwareJobContainerResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwareJobContainer3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainer3 As SetSoftwareJobContainerProperties3)
        ' Takes a container id, such as the one CreateSoftwareJobContainer3 returns, and replaces
        ' its properties. The reply is expected under SetSoftwareJobContainerResponse3 and carries
        ' no value.
        Me.Invoke("SetSoftwareJobContainer3", New Object() {sessionId, softwareJobContainerId, softwareJobContainer3})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwareJobContainer3(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainer3 As SetSoftwareJobContainerProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three arguments in the same order as SetSoftwareJobContainer3.
        Return Me.BeginInvoke("SetSoftwareJobContainer3", New Object() {sessionId, softwareJobContainerId, softwareJobContainer3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwareJobContainer3(ByVal asyncResult As System.IAsyncResult)
        ' Raises any fault from the update and returns nothing.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareJobContainer3Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainer3 As SetSoftwareJobContainerProperties3)
        ' Forwards with Nothing as userState.
        Me.SetSoftwareJobContainer3Async(sessionId, softwareJobContainerId, softwareJobContainer3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareJobContainer3Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainer3 As SetSoftwareJobContainerProperties3, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.SetSoftwareJobContainer3OperationCompleted Is Nothing) Then
            Me.SetSoftwareJobContainer3OperationCompleted = AddressOf Me.OnSetSoftwareJobContainer3OperationCompleted
        End If
        ' The operation name and argument order match the synchronous method.
        Me.InvokeAsync("SetSoftwareJobContainer3", New Object() {sessionId, softwareJobContainerId, softwareJobContainer3}, Me.SetSoftwareJobContainer3OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwareJobContainer3OperationCompleted(ByVal arg As Object)
        ' Skips the event when nobody listens.
        If (Not (Me.SetSoftwareJobContainer3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only status is reported, since the update returns no data.
            RaiseEvent SetSoftwareJobContainer3Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwareJobContainerResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainer3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3) As <System.Xml.Serialization.XmlElementAttribute("softwareJobContainerProperties3", IsNullable:=true)> SoftwareJobContainerProperties3
        ' Sends the session, the container id and the SoftwareJobContainerPropertiesRequired3
        ' argument, each as nil when Nothing. The reply element softwareJobContainerProperties3 is
        ' deserialized into results(0).
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainer3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3})
        ' A nil reply element becomes Nothing, so callers should check the result before reading
        ' its properties.
        Return CType(results(0),SoftwareJobContainerProperties3)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobContainer3(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order matches GetSoftwareJobContainer3; the properties object is returned by
        ' EndGetSoftwareJobContainer3.
        Return Me.BeginInvoke("GetSoftwareJobContainer3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobContainer3(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties3
        ' Blocks until the reply arrives and throws on a fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts slot 0 to the properties type, as the synchronous method does.
        Return CType(results(0),SoftwareJobContainerProperties3)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainer3Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3)
        ' Forwards with Nothing as userState.
        Me.GetSoftwareJobContainer3Async(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainer3Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired3 As SoftwareJobContainerPropertiesRequired3, ByVal userState As Object)
        ' Caches OnGetSoftwareJobContainer3OperationCompleted as the completion delegate on first
        ' use.
        If (Me.GetSoftwareJobContainer3OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainer3OperationCompleted = AddressOf Me.OnGetSoftwareJobContainer3OperationCompleted
        End If
        ' On completion the properties object is found at index 0 of the InvokeCompletedEventArgs
        ' Results array passed to the cached delegate.
        Me.InvokeAsync("GetSoftwareJobContainer3", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired3}, Me.GetSoftwareJobContainer3OperationCompleted, userState)
    End Sub
    
End Class
