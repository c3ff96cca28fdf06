' Sends document-literal, wrapped SOAP requests to a remote management service to import software
' packages, reorder package procedures, link, unlink, create, change and delete software groups,
' and create computers and user profiles. The create and import calls return the id the server
' assigns. Each operation is offered three ways: as a blocking call, as a Begin/End pair built on
' IAsyncResult, and as an event-based Async overload that reports through a Completed event. Every
' form passes the operation name and an argument array to the inherited Invoke, BeginInvoke or
' InvokeAsync, so the name string and the array order must match the attributed synchronous method
' of that name. The event-based form keeps one lazily created callback delegate per operation on
' the instance and raises the event from a private completion handler.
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
    ''' Completion callback for the event-based GetInstalledComponents call; InvokeAsync hands it an
    ''' InvokeCompletedEventArgs typed as Object.
    ''' </summary>
    Private Sub OnGetInstalledComponentsOperationCompleted(ByVal arg As Object)
        ' GetInstalledComponentsCompletedEvent is the backing delegate the compiler generates for
        ' the event; it is Nothing while no handler is attached, and then the outcome, including
        ' any error, is dropped without notice.
        If (Not (Me.GetInstalledComponentsCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync always passing InvokeCompletedEventArgs to the
            ' delegate stored for this operation; any other caller passing a different object
            ' would fail here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged, so a subscriber
            ' must check Error and Cancelled before reading the result, and can match a reply to
            ' its call by the userState it supplied.
            RaiseEvent GetInstalledComponentsCompleted(Me, New GetInstalledComponentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="ImportSoftwarePackageResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ImportSoftwarePackage2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal importSoftwarePackageProperties2 As ImportSoftwarePackageProperties2) As <System.Xml.Serialization.XmlElementAttribute("softwarePackageId", IsNullable:=true)> String
        ' Invoke looks up the SOAP metadata of the method named "ImportSoftwarePackage2" in this
        ' class, serializes the two arguments in this order inside the wrapper element, blocks
        ' until the reply arrives, and throws on a SOAP fault; renaming the method without
        ' changing the string breaks the call.
        Dim results() As Object = Me.Invoke("ImportSoftwarePackage2", New Object() {sessionId, importSoftwarePackageProperties2})
        ' The first array entry is the return value, read from the softwarePackageId element of
        ' the response wrapper; the attribute names that wrapper ImportSoftwarePackageResponse2 in
        ' place of the default method name plus Response. A nil element yields Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginImportSoftwarePackage2(ByVal sessionId As String, ByVal importSoftwarePackageProperties2 As ImportSoftwarePackageProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once; the caller must later pass the returned IAsyncResult to
        ' EndImportSoftwarePackage2 to get the id, and callback, when not Nothing, runs once the
        ' reply is in.
        Return Me.BeginInvoke("ImportSoftwarePackage2", New Object() {sessionId, importSoftwarePackageProperties2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndImportSoftwarePackage2(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke blocks until the call started by the matching Begin method finishes, and any
        ' fault or transport error is thrown here, not from the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ImportSoftwarePackage2Async(ByVal sessionId As String, ByVal importSoftwarePackageProperties2 As ImportSoftwarePackageProperties2)
        ' Forwards Nothing as the user state; the framework needs a distinct user state for each
        ' outstanding async call, so a second call through this overload while one is pending
        ' throws.
        Me.ImportSoftwarePackage2Async(sessionId, importSoftwarePackageProperties2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ImportSoftwarePackage2Async(ByVal sessionId As String, ByVal importSoftwarePackageProperties2 As ImportSoftwarePackageProperties2, ByVal userState As Object)
        ' The delegate is created on first use and reused by every later call on this instance, so
        ' all pending ImportSoftwarePackage2 calls finish through the same handler.
        If (Me.ImportSoftwarePackage2OperationCompleted Is Nothing) Then
            Me.ImportSoftwarePackage2OperationCompleted = AddressOf Me.OnImportSoftwarePackage2OperationCompleted
        End If
        ' InvokeAsync returns immediately and later calls the stored delegate on the
        ' synchronization context captured here, so in a forms application the Completed event is
        ' raised on the UI thread.
        Me.InvokeAsync("ImportSoftwarePackage2", New Object() {sessionId, importSoftwarePackageProperties2}, Me.ImportSoftwarePackage2OperationCompleted, userState)
    End Sub
    
    Private Sub OnImportSoftwarePackage2OperationCompleted(ByVal arg As Object)
        ' Same guard as the other handlers: with no subscriber the result is discarded.
        If (Not (Me.ImportSoftwarePackage2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array goes to the typed args class, unlike the handlers of
            ' operations that return nothing, which pass only error, cancellation and user state.
            RaiseEvent ImportSoftwarePackage2Completed(Me, New ImportSoftwarePackage2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub RepositionSoftwarePackageProcedure(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, ByVal repositionNumber As Long)
        ' No value is read back, but Invoke still blocks until the server replies and throws on a
        ' fault. repositionNumber is a Long, a value type, so it is always sent, including 0 or
        ' negative numbers.
        Me.Invoke("RepositionSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureId, repositionNumber})
    End Sub
    
    '''<remarks/>
    Public Function BeginRepositionSoftwarePackageProcedure(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureId As String, ByVal repositionNumber As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The four arguments must stay in the same order as in the synchronous method, because
        ' BeginInvoke serializes them with that method's metadata.
        Return Me.BeginInvoke("RepositionSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureId, repositionNumber}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndRepositionSoftwarePackageProcedure(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and rethrows any error; there is no result to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RepositionSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureId As String, ByVal repositionNumber As Long)
        ' Passes Nothing as user state, with the same one-pending-call limit as the other
        ' parameterless overloads.
        Me.RepositionSoftwarePackageProcedureAsync(sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureId, repositionNumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RepositionSoftwarePackageProcedureAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureId As String, ByVal repositionNumber As Long, ByVal userState As Object)
        ' Lazily binds the completion handler once per instance.
        If (Me.RepositionSoftwarePackageProcedureOperationCompleted Is Nothing) Then
            Me.RepositionSoftwarePackageProcedureOperationCompleted = AddressOf Me.OnRepositionSoftwarePackageProcedureOperationCompleted
        End If
        ' The result of the call arrives only through RepositionSoftwarePackageProcedureCompleted;
        ' exceptions are not thrown here but placed in the event args.
        Me.InvokeAsync("RepositionSoftwarePackageProcedure", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureId, repositionNumber}, Me.RepositionSoftwarePackageProcedureOperationCompleted, userState)
    End Sub
    
    Private Sub OnRepositionSoftwarePackageProcedureOperationCompleted(ByVal arg As Object)
        If (Not (Me.RepositionSoftwarePackageProcedureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation returns nothing, so plain AsyncCompletedEventArgs carries only error,
            ' cancellation and user state.
            RaiseEvent RepositionSoftwarePackageProcedureCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSoftwareGroupsToSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwareGroupIds() As String)
        ' The id array is serialized as a wrapper element with one stringElements child per id. An
        ' empty array sends an empty wrapper, and Nothing sends a nil element because IsNullable
        ' is set.
        Me.Invoke("LinkSoftwareGroupsToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwareGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSoftwareGroupsToSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwareGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as the blocking link call; the array is serialized at send time, so
        ' it should not be changed until EndLinkSoftwareGroupsToSoftwarePackageGroup returns.
        Return Me.BeginInvoke("LinkSoftwareGroupsToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwareGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSoftwareGroupsToSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult)
        ' Surfaces any fault from the link request; nothing else is returned.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwareGroupsToSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwareGroupIds() As String)
        ' Forwards with no user state.
        Me.LinkSoftwareGroupsToSoftwarePackageGroupAsync(sessionId, softwarePackageGroupId, softwareGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwareGroupsToSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwareGroupIds() As String, ByVal userState As Object)
        ' Creates the shared completion delegate on first use only.
        If (Me.LinkSoftwareGroupsToSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.LinkSoftwareGroupsToSoftwarePackageGroupOperationCompleted = AddressOf Me.OnLinkSoftwareGroupsToSoftwarePackageGroupOperationCompleted
        End If
        ' The argument array is built per call, while the completion delegate is shared across
        ' calls.
        Me.InvokeAsync("LinkSoftwareGroupsToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwareGroupIds}, Me.LinkSoftwareGroupsToSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkSoftwareGroupsToSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.LinkSoftwareGroupsToSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result to deliver, so only the error, cancellation flag and user state reach
            ' subscribers.
            RaiseEvent LinkSoftwareGroupsToSoftwarePackageGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSoftwareGroupsFromSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwareGroupIds() As String)
        ' Same wire shape as the link call, including stringElements items and nil for Nothing;
        ' only the operation name differs.
        Me.Invoke("UnlinkSoftwareGroupsFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwareGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSoftwareGroupsFromSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwareGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the unlink request; pair it with EndUnlinkSoftwareGroupsFromSoftwarePackageGroup.
        Return Me.BeginInvoke("UnlinkSoftwareGroupsFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwareGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSoftwareGroupsFromSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult)
        ' Blocks for, and rethrows errors of, the unlink call begun with this IAsyncResult.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwareGroupsFromSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwareGroupIds() As String)
        ' Forwards with no user state.
        Me.UnlinkSoftwareGroupsFromSoftwarePackageGroupAsync(sessionId, softwarePackageGroupId, softwareGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwareGroupsFromSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwareGroupIds() As String, ByVal userState As Object)
        ' Binds the unlink completion handler once.
        If (Me.UnlinkSoftwareGroupsFromSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.UnlinkSoftwareGroupsFromSoftwarePackageGroupOperationCompleted = AddressOf Me.OnUnlinkSoftwareGroupsFromSoftwarePackageGroupOperationCompleted
        End If
        Me.InvokeAsync("UnlinkSoftwareGroupsFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwareGroupIds}, Me.UnlinkSoftwareGroupsFromSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnlinkSoftwareGroupsFromSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.UnlinkSoftwareGroupsFromSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a handler is attached; the event args hold no result.
            RaiseEvent UnlinkSoftwareGroupsFromSoftwarePackageGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwareGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentSoftwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createSoftwareGroupProperties As CreateSoftwareGroupProperties) As <System.Xml.Serialization.XmlElementAttribute("softwareGroupId", IsNullable:=true)> String
        ' parentSoftwarePackageGroupId is sent before the properties object, matching this
        ' method's parameter order; the new group's id comes back in the softwareGroupId element.
        Dim results() As Object = Me.Invoke("CreateSoftwareGroup", New Object() {sessionId, parentSoftwarePackageGroupId, createSoftwareGroupProperties})
        ' The first array entry is the id; a nil element gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwareGroup(ByVal sessionId As String, ByVal parentSoftwarePackageGroupId As String, ByVal createSoftwareGroupProperties As CreateSoftwareGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the create request; EndCreateSoftwareGroup must receive this IAsyncResult to get
        ' the id.
        Return Me.BeginInvoke("CreateSoftwareGroup", New Object() {sessionId, parentSoftwarePackageGroupId, createSoftwareGroupProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwareGroup(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the create call finishes, then reads the same first entry as the blocking
        ' call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwareGroupAsync(ByVal sessionId As String, ByVal parentSoftwarePackageGroupId As String, ByVal createSoftwareGroupProperties As CreateSoftwareGroupProperties)
        ' Forwards with no user state.
        Me.CreateSoftwareGroupAsync(sessionId, parentSoftwarePackageGroupId, createSoftwareGroupProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwareGroupAsync(ByVal sessionId As String, ByVal parentSoftwarePackageGroupId As String, ByVal createSoftwareGroupProperties As CreateSoftwareGroupProperties, ByVal userState As Object)
        ' Binds the create handler on first use.
        If (Me.CreateSoftwareGroupOperationCompleted Is Nothing) Then
            Me.CreateSoftwareGroupOperationCompleted = AddressOf Me.OnCreateSoftwareGroupOperationCompleted
        End If
        ' The id is delivered later through CreateSoftwareGroupCompleted, not returned here.
        Me.InvokeAsync("CreateSoftwareGroup", New Object() {sessionId, parentSoftwarePackageGroupId, createSoftwareGroupProperties}, Me.CreateSoftwareGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSoftwareGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwareGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are passed to the typed args so the created id can be exposed to
            ' subscribers.
            RaiseEvent CreateSoftwareGroupCompleted(Me, New CreateSoftwareGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwareGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareGroupId As String, ByVal isRecursive As Boolean)
        ' isRecursive is a Boolean value type and is always sent, so the server receives an
        ' explicit true or false for every delete request.
        Me.Invoke("DeleteSoftwareGroups", New Object() {sessionId, softwareGroupId, isRecursive})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteSoftwareGroups(ByVal sessionId As String, ByVal softwareGroupId As String, ByVal isRecursive As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the delete request; pair it with EndDeleteSoftwareGroups.
        Return Me.BeginInvoke("DeleteSoftwareGroups", New Object() {sessionId, softwareGroupId, isRecursive}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteSoftwareGroups(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from the delete; there is no return value.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwareGroupsAsync(ByVal sessionId As String, ByVal softwareGroupId As String, ByVal isRecursive As Boolean)
        ' Forwards with no user state.
        Me.DeleteSoftwareGroupsAsync(sessionId, softwareGroupId, isRecursive, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwareGroupsAsync(ByVal sessionId As String, ByVal softwareGroupId As String, ByVal isRecursive As Boolean, ByVal userState As Object)
        ' Binds the delete handler on first use.
        If (Me.DeleteSoftwareGroupsOperationCompleted Is Nothing) Then
            Me.DeleteSoftwareGroupsOperationCompleted = AddressOf Me.OnDeleteSoftwareGroupsOperationCompleted
        End If
        Me.InvokeAsync("DeleteSoftwareGroups", New Object() {sessionId, softwareGroupId, isRecursive}, Me.DeleteSoftwareGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSoftwareGroupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwareGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Deletion returns nothing, so subscribers get only error, cancellation and user
            ' state.
            RaiseEvent DeleteSoftwareGroupsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwareGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwareGroupProperties As SetSoftwareGroupProperties)
        ' Sends the group id and the new properties; there is no reply value, but a fault is still
        ' thrown.
        Me.Invoke("SetSoftwareGroup", New Object() {sessionId, softwareGroupId, setSoftwareGroupProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwareGroup(ByVal sessionId As String, ByVal softwareGroupId As String, ByVal setSoftwareGroupProperties As SetSoftwareGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as the blocking SetSoftwareGroup call.
        Return Me.BeginInvoke("SetSoftwareGroup", New Object() {sessionId, softwareGroupId, setSoftwareGroupProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwareGroup(ByVal asyncResult As System.IAsyncResult)
        ' Completes the update and rethrows any error.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareGroupAsync(ByVal sessionId As String, ByVal softwareGroupId As String, ByVal setSoftwareGroupProperties As SetSoftwareGroupProperties)
        ' Forwards with no user state.
        Me.SetSoftwareGroupAsync(sessionId, softwareGroupId, setSoftwareGroupProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwareGroupAsync(ByVal sessionId As String, ByVal softwareGroupId As String, ByVal setSoftwareGroupProperties As SetSoftwareGroupProperties, ByVal userState As Object)
        ' Binds the update handler on first use.
        If (Me.SetSoftwareGroupOperationCompleted Is Nothing) Then
            Me.SetSoftwareGroupOperationCompleted = AddressOf Me.OnSetSoftwareGroupOperationCompleted
        End If
        ' Errors from the update are reported through SetSoftwareGroupCompleted, not thrown here.
        Me.InvokeAsync("SetSoftwareGroup", New Object() {sessionId, softwareGroupId, setSoftwareGroupProperties}, Me.SetSoftwareGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwareGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSoftwareGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result, so only error, cancellation and user state are passed on.
            RaiseEvent SetSoftwareGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateComputer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createComputerProperties As CreateComputerProperties) As <System.Xml.Serialization.XmlElementAttribute("computerId", IsNullable:=true)> String
        ' Sends the properties object under the session; the new computer's id is returned in the
        ' computerId element.
        Dim results() As Object = Me.Invoke("CreateComputer", New Object() {sessionId, createComputerProperties})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateComputer(ByVal sessionId As String, ByVal createComputerProperties As CreateComputerProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the create-computer request; EndCreateComputer collects the id.
        Return Me.BeginInvoke("CreateComputer", New Object() {sessionId, createComputerProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateComputer(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks for the matching Begin call and returns the first array entry as the id.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateComputerAsync(ByVal sessionId As String, ByVal createComputerProperties As CreateComputerProperties)
        ' Forwards with no user state.
        Me.CreateComputerAsync(sessionId, createComputerProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateComputerAsync(ByVal sessionId As String, ByVal createComputerProperties As CreateComputerProperties, ByVal userState As Object)
        ' Binds the create-computer handler on first use.
        If (Me.CreateComputerOperationCompleted Is Nothing) Then
            Me.CreateComputerOperationCompleted = AddressOf Me.OnCreateComputerOperationCompleted
        End If
        ' Completion, including any error, is reported through CreateComputerCompleted.
        Me.InvokeAsync("CreateComputer", New Object() {sessionId, createComputerProperties}, Me.CreateComputerOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateComputerOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateComputerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The full Results array goes to the typed args so the computer id is available to
            ' subscribers.
            RaiseEvent CreateComputerCompleted(Me, New CreateComputerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUserProfile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createUserProfileProperties As CreateUserProfileProperties) As <System.Xml.Serialization.XmlElementAttribute("userProfileId", IsNullable:=true)> String
        ' The new user profile's id is read from the userProfileId element; a nil element gives
        ' Nothing.
        Dim results() As Object = Me.Invoke("CreateUserProfile", New Object() {sessionId, createUserProfileProperties})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateUserProfile(ByVal sessionId As String, ByVal createUserProfileProperties As CreateUserProfileProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the create-profile request; EndCreateUserProfile must receive this IAsyncResult.
        Return Me.BeginInvoke("CreateUserProfile", New Object() {sessionId, createUserProfileProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateUserProfile(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the matching call finishes and returns the first entry as the profile id.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateUserProfileAsync(ByVal sessionId As String, ByVal createUserProfileProperties As CreateUserProfileProperties)
        ' Forwards Nothing as the user state to the overload that takes one, so only one such call
        ' may be pending at a time.
        Me.CreateUserProfileAsync(sessionId, createUserProfileProperties, Nothing)
    End Sub
    
End Class
