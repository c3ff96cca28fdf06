' Client-side SOAP proxy methods that ask a remote service to link or unlink computers, user
' profiles, user accounts and child unit groups to a unit group, to create a unit group, and to
' open a query list. Most operations come in three call styles: a blocking call through Invoke, a
' Begin/End pair built on IAsyncResult, and an event-based Async overload. The event-based path
' routes completion through a private On...OperationCompleted handler, which raises the matching
' ...Completed event. Each operation's completion delegate is stored in a per-operation field that
' is filled lazily on first use and then shared by every later Async call. Every request carries
' the session id as its first element.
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
    Public Sub UnlinkComputersFromUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal computerIds As String())
        ' Invoke writes the three values, in this order, as child elements of a wrapper element
        ' named after the operation, posts the request synchronously and blocks until the response
        ' arrives. The returned object array is discarded because the operation has no outputs. A
        ' SOAP fault surfaces here as a SoapException. Because of the parameter attributes, a
        ' Nothing id is sent as a nil element rather than omitted, and the array is written as one
        ' stringElements element per item.
        Me.Invoke("UnlinkComputersFromUnitGroup", New Object() {sessionId, unitGroupId, computerIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkComputersFromUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerIds As String(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. callback and asyncState go straight to the
        ' base class, and the returned IAsyncResult is what EndUnlinkComputersFromUnitGroup needs
        ' to finish the call.
        Return Me.BeginInvoke("UnlinkComputersFromUnitGroup", New Object() {sessionId, unitGroupId, computerIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkComputersFromUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke waits for the request begun above if it is still running and rethrows any
        ' fault or transport error from it. That makes this call the only place a Begin-style
        ' caller learns of failure, even though nothing is returned.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkComputersFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerIds As String())
        ' Convenience overload that passes Nothing as userState. Completion events for overlapping
        ' calls then carry no state to tell them apart.
        Me.UnlinkComputersFromUnitGroupAsync(sessionId, unitGroupId, computerIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkComputersFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerIds As String(), ByVal userState As Object)
        ' The completion delegate is created on the first Async call and reused afterwards, so
        ' every asynchronous unlink of computers completes through the same handler.
        If (Me.UnlinkComputersFromUnitGroupOperationCompleted Is Nothing) Then
            Me.UnlinkComputersFromUnitGroupOperationCompleted = AddressOf Me.OnUnlinkComputersFromUnitGroupOperationCompleted
        End If
        ' InvokeAsync sends the request in the background and later posts the delegate on the
        ' synchronization context captured at this call. The Completed event can therefore run on
        ' the thread that started the call, such as a UI thread. userState travels with the
        ' request, comes back in the event arguments and is the key that CancelAsync takes.
        Me.InvokeAsync("UnlinkComputersFromUnitGroup", New Object() {sessionId, unitGroupId, computerIds}, Me.UnlinkComputersFromUnitGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives an InvokeCompletedEventArgs boxed as Object from the base class once the
    ''' asynchronous request has finished, failed or been cancelled.
    ''' </summary>
    Private Sub OnUnlinkComputersFromUnitGroupOperationCompleted(ByVal arg As Object)
        ' UnlinkComputersFromUnitGroupCompletedEvent is the hidden backing field VB generates for
        ' the event. When no handler is attached, the outcome, including any error, is dropped
        ' without notice.
        If (Not (Me.UnlinkComputersFromUnitGroupCompletedEvent) Is Nothing) Then
            ' Unboxes the completion data so its Error, Cancelled and UserState can be copied into
            ' public event arguments.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error, Cancelled and UserState are forwarded. The Results array is left out
            ' because the operation returns nothing, so a handler learns of success only from
            ' Error being Nothing and Cancelled being False.
            RaiseEvent UnlinkComputersFromUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkUserProfilesFromUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal userProfileIds As String())
        ' Same wire shape as the computer unlink: a nil-able session id, a nil-able group id, and
        ' an array written as stringElements items, here holding user profile ids.
        Me.Invoke("UnlinkUserProfilesFromUnitGroup", New Object() {sessionId, unitGroupId, userProfileIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkUserProfilesFromUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userProfileIds As String(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns the handle that EndUnlinkUserProfilesFromUnitGroup needs to finish this call.
        Return Me.BeginInvoke("UnlinkUserProfilesFromUnitGroup", New Object() {sessionId, unitGroupId, userProfileIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkUserProfilesFromUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and rethrows any fault; no value comes back.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkUserProfilesFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userProfileIds As String())
        ' Forwards to the four-argument overload with no user state.
        Me.UnlinkUserProfilesFromUnitGroupAsync(sessionId, unitGroupId, userProfileIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkUserProfilesFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userProfileIds As String(), ByVal userState As Object)
        ' Lazy one-time delegate setup, so repeated calls do not allocate new handlers.
        If (Me.UnlinkUserProfilesFromUnitGroupOperationCompleted Is Nothing) Then
            Me.UnlinkUserProfilesFromUnitGroupOperationCompleted = AddressOf Me.OnUnlinkUserProfilesFromUnitGroupOperationCompleted
        End If
        ' userState is echoed in the Completed event arguments for this operation.
        Me.InvokeAsync("UnlinkUserProfilesFromUnitGroup", New Object() {sessionId, unitGroupId, userProfileIds}, Me.UnlinkUserProfilesFromUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnlinkUserProfilesFromUnitGroupOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler has subscribed to
        ' UnlinkUserProfilesFromUnitGroupCompleted.
        If (Not (Me.UnlinkUserProfilesFromUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No Results are passed on because the operation is a Sub.
            RaiseEvent UnlinkUserProfilesFromUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkUnitGroupsFromUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupIds As String())
        ' unitGroupId is sent as its own element and unitGroupIds as a separate array wrapper.
        ' Both hold group ids, so swapping the two arguments compiles but sends each id under the
        ' other element.
        Me.Invoke("UnlinkUnitGroupsFromUnitGroup", New Object() {sessionId, unitGroupId, unitGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkUnitGroupsFromUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupIds As String(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the pair for unlinking groups from a group; the IAsyncResult goes to
        ' EndUnlinkUnitGroupsFromUnitGroup.
        Return Me.BeginInvoke("UnlinkUnitGroupsFromUnitGroup", New Object() {sessionId, unitGroupId, unitGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkUnitGroupsFromUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Waits if needed and rethrows any error from the begun request.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkUnitGroupsFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupIds As String())
        ' Same state-free shortcut as the other Async overloads.
        Me.UnlinkUnitGroupsFromUnitGroupAsync(sessionId, unitGroupId, unitGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkUnitGroupsFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupIds As String(), ByVal userState As Object)
        ' Creates the shared completion delegate only on the first asynchronous call.
        If (Me.UnlinkUnitGroupsFromUnitGroupOperationCompleted Is Nothing) Then
            Me.UnlinkUnitGroupsFromUnitGroupOperationCompleted = AddressOf Me.OnUnlinkUnitGroupsFromUnitGroupOperationCompleted
        End If
        ' Arguments are packed in the same order as the synchronous call, so both paths produce
        ' the same request body.
        Me.InvokeAsync("UnlinkUnitGroupsFromUnitGroup", New Object() {sessionId, unitGroupId, unitGroupIds}, Me.UnlinkUnitGroupsFromUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnlinkUnitGroupsFromUnitGroupOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field so the cast and allocation below happen only when
        ' someone listens.
        If (Not (Me.UnlinkUnitGroupsFromUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards error, cancellation and user state only.
            RaiseEvent UnlinkUnitGroupsFromUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentUnitGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createUnitGroupProperties As CreateUnitGroupProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateUnitGroupReturn", IsNullable:=true)> String
        ' Unlike the link calls, this one returns a value: the first item of the array Invoke
        ' gives back is the deserialized CreateUnitGroupReturn element. createUnitGroupProperties
        ' is serialized by XmlSerializer as a nested element, and Nothing is sent as nil.
        Dim results() As Object = Me.Invoke("CreateUnitGroup", New Object() {sessionId, parentUnitGroupId, createUnitGroupProperties})
        ' CType to String yields Nothing when the response holds a nil CreateUnitGroupReturn, so
        ' callers cannot assume a non-empty id.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateUnitGroup(ByVal sessionId As String, ByVal parentUnitGroupId As String, ByVal createUnitGroupProperties As CreateUnitGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the create request; the returned IAsyncResult must go to EndCreateUnitGroup to
        ' obtain the new group's id.
        Return Me.BeginInvoke("CreateUnitGroup", New Object() {sessionId, parentUnitGroupId, createUnitGroupProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateUnitGroup(ByVal asyncResult As System.IAsyncResult) As String
        ' EndInvoke blocks until completion, rethrows faults and returns the same result array as
        ' the synchronous path.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 holds the return value, exactly as in CreateUnitGroup.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateUnitGroupAsync(ByVal sessionId As String, ByVal parentUnitGroupId As String, ByVal createUnitGroupProperties As CreateUnitGroupProperties)
        ' Passes Nothing as user state to the full overload.
        Me.CreateUnitGroupAsync(sessionId, parentUnitGroupId, createUnitGroupProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateUnitGroupAsync(ByVal sessionId As String, ByVal parentUnitGroupId As String, ByVal createUnitGroupProperties As CreateUnitGroupProperties, ByVal userState As Object)
        ' One-time creation of the completion delegate for create requests.
        If (Me.CreateUnitGroupOperationCompleted Is Nothing) Then
            Me.CreateUnitGroupOperationCompleted = AddressOf Me.OnCreateUnitGroupOperationCompleted
        End If
        ' The returned id does not come back here but in the Completed event's arguments.
        Me.InvokeAsync("CreateUnitGroup", New Object() {sessionId, parentUnitGroupId, createUnitGroupProperties}, Me.CreateUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateUnitGroupOperationCompleted(ByVal arg As Object)
        ' No subscribers means the returned id is never seen by anyone.
        If (Not (Me.CreateUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the Sub operations, the whole Results array is handed to
            ' CreateUnitGroupCompletedEventArgs, so a handler can read the returned string
            ' alongside Error and Cancelled.
            RaiseEvent CreateUnitGroupCompleted(Me, New CreateUnitGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkUserAccountsToUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal userAccountIds As String())
        ' Links user accounts, sending their ids as stringElements items under the nil-able array
        ' wrapper.
        Me.Invoke("LinkUserAccountsToUnitGroup", New Object() {sessionId, unitGroupId, userAccountIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkUserAccountsToUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userAccountIds As String(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half; finish with EndLinkUserAccountsToUnitGroup.
        Return Me.BeginInvoke("LinkUserAccountsToUnitGroup", New Object() {sessionId, unitGroupId, userAccountIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkUserAccountsToUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any error from the begun link request.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkUserAccountsToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userAccountIds As String())
        ' State-free shortcut to the full overload.
        Me.LinkUserAccountsToUnitGroupAsync(sessionId, unitGroupId, userAccountIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkUserAccountsToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userAccountIds As String(), ByVal userState As Object)
        ' Creates the shared delegate on first use only.
        If (Me.LinkUserAccountsToUnitGroupOperationCompleted Is Nothing) Then
            Me.LinkUserAccountsToUnitGroupOperationCompleted = AddressOf Me.OnLinkUserAccountsToUnitGroupOperationCompleted
        End If
        ' userState is returned in the Completed arguments and can be passed to CancelAsync.
        Me.InvokeAsync("LinkUserAccountsToUnitGroup", New Object() {sessionId, unitGroupId, userAccountIds}, Me.LinkUserAccountsToUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkUserAccountsToUnitGroupOperationCompleted(ByVal arg As Object)
        ' Skips raising when nobody listens.
        If (Not (Me.LinkUserAccountsToUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results omitted since no value is returned.
            RaiseEvent LinkUserAccountsToUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkComputersToUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal computerIds As String())
        ' Links computers; the argument shape mirrors UnlinkComputersFromUnitGroup, differing only
        ' in the operation name sent.
        Me.Invoke("LinkComputersToUnitGroup", New Object() {sessionId, unitGroupId, computerIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkComputersToUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerIds As String(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned handle is consumed by EndLinkComputersToUnitGroup.
        Return Me.BeginInvoke("LinkComputersToUnitGroup", New Object() {sessionId, unitGroupId, computerIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkComputersToUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and surfaces faults.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkComputersToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerIds As String())
        ' Forwards with no user state.
        Me.LinkComputersToUnitGroupAsync(sessionId, unitGroupId, computerIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkComputersToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerIds As String(), ByVal userState As Object)
        ' Lazily assigns the completion delegate for this operation.
        If (Me.LinkComputersToUnitGroupOperationCompleted Is Nothing) Then
            Me.LinkComputersToUnitGroupOperationCompleted = AddressOf Me.OnLinkComputersToUnitGroupOperationCompleted
        End If
        ' Completion runs OnLinkComputersToUnitGroupOperationCompleted through the delegate stored
        ' above.
        Me.InvokeAsync("LinkComputersToUnitGroup", New Object() {sessionId, unitGroupId, computerIds}, Me.LinkComputersToUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkComputersToUnitGroupOperationCompleted(ByVal arg As Object)
        ' Event backing field test, as in the other handlers.
        If (Not (Me.LinkComputersToUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only error, cancellation and state reach subscribers.
            RaiseEvent LinkComputersToUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkUserProfilesToUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal userProfileIds As String())
        ' Links user profiles; the operation name passed to Invoke must match the service
        ' operation, since it selects the wrapper element and the method attribute.
        Me.Invoke("LinkUserProfilesToUnitGroup", New Object() {sessionId, unitGroupId, userProfileIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkUserProfilesToUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userProfileIds As String(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult goes to EndLinkUserProfilesFromUnitGroup.
        Return Me.BeginInvoke("LinkUserProfilesToUnitGroup", New Object() {sessionId, unitGroupId, userProfileIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkUserProfilesToUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the begun request.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkUserProfilesToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userProfileIds As String())
        ' Shortcut with a Nothing user state.
        Me.LinkUserProfilesToUnitGroupAsync(sessionId, unitGroupId, userProfileIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkUserProfilesToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userProfileIds As String(), ByVal userState As Object)
        ' First-call delegate creation, shared afterwards.
        If (Me.LinkUserProfilesToUnitGroupOperationCompleted Is Nothing) Then
            Me.LinkUserProfilesToUnitGroupOperationCompleted = AddressOf Me.OnLinkUserProfilesToUnitGroupOperationCompleted
        End If
        ' Packs the same three values as the synchronous call.
        Me.InvokeAsync("LinkUserProfilesToUnitGroup", New Object() {sessionId, unitGroupId, userProfileIds}, Me.LinkUserProfilesToUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkUserProfilesToUnitGroupOperationCompleted(ByVal arg As Object)
        ' Does nothing when the event has no handlers.
        If (Not (Me.LinkUserProfilesToUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are not forwarded for this Sub operation.
            RaiseEvent LinkUserProfilesToUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkUnitGroupsToUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal unitGroupIds As String())
        ' Links groups under a group; the single id and the id array are distinct elements, so
        ' their order matters.
        Me.Invoke("LinkUnitGroupsToUnitGroup", New Object() {sessionId, unitGroupId, unitGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkUnitGroupsToUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupIds As String(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Finish with EndLinkUnitGroupsToUnitGroup.
        Return Me.BeginInvoke("LinkUnitGroupsToUnitGroup", New Object() {sessionId, unitGroupId, unitGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkUnitGroupsToUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Surfaces any error from the begun call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkUnitGroupsToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupIds As String())
        ' Forwards without user state.
        Me.LinkUnitGroupsToUnitGroupAsync(sessionId, unitGroupId, unitGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkUnitGroupsToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupIds As String(), ByVal userState As Object)
        ' Creates the completion delegate on first use.
        If (Me.LinkUnitGroupsToUnitGroupOperationCompleted Is Nothing) Then
            Me.LinkUnitGroupsToUnitGroupOperationCompleted = AddressOf Me.OnLinkUnitGroupsToUnitGroupOperationCompleted
        End If
        ' State comes back in the Completed event arguments.
        Me.InvokeAsync("LinkUnitGroupsToUnitGroup", New Object() {sessionId, unitGroupId, unitGroupIds}, Me.LinkUnitGroupsToUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkUnitGroupsToUnitGroupOperationCompleted(ByVal arg As Object)
        ' Skips raising when unsubscribed.
        If (Not (Me.LinkUnitGroupsToUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards error, cancellation and state only.
            RaiseEvent LinkUnitGroupsToUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenQueryList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal queryPropertiesRequired As QueryPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfQueries As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfQueriesSpecified As Boolean)
        ' Only sessionId and queryPropertiesRequired are sent. The ByRef parameters are outputs
        ' only, and their incoming values never reach the request.
        Dim results() As Object = Me.Invoke("OpenQueryList", New Object() {sessionId, queryPropertiesRequired})
        ' The result indices follow the order of the ByRef parameters in the signature: 0 is the
        ' handle, 1 its Specified flag, 2 the count and 3 its Specified flag. Reordering those
        ' parameters would shift every assignment below.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Each Specified flag is read from its own slot, separately from its Nullable value.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' A nil totalNoOfQueries element becomes an empty Nullable(Of Long) rather than zero.
        totalNoOfQueries = CType(results(2),System.Nullable(Of Long))
        totalNoOfQueriesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenQueryList(ByVal sessionId As String, ByVal queryPropertiesRequired As QueryPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the two inputs go into the request. The handle and count come back in the array
        ' EndInvoke returns for this IAsyncResult, in the same index order as the synchronous
        ' call.
        Return Me.BeginInvoke("OpenQueryList", New Object() {sessionId, queryPropertiesRequired}, callback, asyncState)
    End Function
    
End Class
