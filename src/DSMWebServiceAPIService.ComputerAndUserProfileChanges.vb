' Client-side SOAP calls that change or delete computers and user profiles, delete software jobs,
' and create a software policy. Each synchronous method carries the SOAP binding attributes. The
' Begin/End pairs and the event-based Async overloads pass the same operation name and argument
' array to the base protocol, which takes its serialization rules from the synchronous method with
' that name. Each event-based operation keeps one completion delegate in a field of this class,
' created on first use. That delegate turns the base class's InvokeCompletedEventArgs into the
' operation's public Completed event. The ByName operations differ from their id-keyed partners
' only in the key they send and the response element name they expect.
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
    Public Overloads Sub CreateUserProfileAsync(ByVal sessionId As String, ByVal createUserProfileProperties As CreateUserProfileProperties, ByVal userState As Object)
        ' The delegate is built once per client instance and then reused by every later
        ' CreateUserProfile call. A field that is still Nothing is the only sign that this is the
        ' first event-based call of this kind on this object.
        If (Me.CreateUserProfileOperationCompleted Is Nothing) Then
            Me.CreateUserProfileOperationCompleted = AddressOf Me.OnCreateUserProfileOperationCompleted
        End If
        ' The string must match the name of the method that carries the CreateUserProfile SOAP
        ' attributes, because the base class looks up the message layout by that name. The array
        ' must follow that method's parameter order. userState comes back unchanged in the
        ' completed event, so callers can tell overlapping calls apart.
        Me.InvokeAsync("CreateUserProfile", New Object() {sessionId, createUserProfileProperties}, Me.CreateUserProfileOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateUserProfileOperationCompleted(ByVal arg As Object)
        ' VB exposes the event's handler list as the CreateUserProfileCompletedEvent field. With
        ' no handler attached, the result, including any error, is dropped and never seen by
        ' anyone.
        If (Not (Me.CreateUserProfileCompletedEvent) Is Nothing) Then
            ' arg is the object the base class passes to the delegate given to InvokeAsync, which
            ' is an InvokeCompletedEventArgs, so this cast holds for this callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike every other completion here, this one forwards invokeArgs.Results, because
            ' this operation's reply carries data. The typed event args class is what makes that
            ' data reachable from handlers.
            RaiseEvent CreateUserProfileCompleted(Me, New CreateUserProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetComputer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setComputerProperties As SetComputerProperties)
        ' Blocks until the reply arrives, and a SOAP fault from the server surfaces here as an
        ' exception. IsNullable on each parameter means a Nothing argument is written as an
        ' explicit nil element rather than left out. The returned array is ignored because the
        ' operation has no output.
        Me.Invoke("SetComputer", New Object() {sessionId, computerId, setComputerProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetComputer(ByVal sessionId As String, ByVal computerId As String, ByVal setComputerProperties As SetComputerProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking the caller. The returned IAsyncResult must
        ' later go to EndSetComputer, which is the only place an error from this call can be
        ' observed.
        Return Me.BeginInvoke("SetComputer", New Object() {sessionId, computerId, setComputerProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetComputer(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke waits if the call is still running and rethrows any failure from the request.
        ' There is no result to hand back.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetComputerAsync(ByVal sessionId As String, ByVal computerId As String, ByVal setComputerProperties As SetComputerProperties)
        ' Passing Nothing as userState means calls made through this overload all report the same
        ' state, so their completed events cannot be matched to a particular call.
        Me.SetComputerAsync(sessionId, computerId, setComputerProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetComputerAsync(ByVal sessionId As String, ByVal computerId As String, ByVal setComputerProperties As SetComputerProperties, ByVal userState As Object)
        If (Me.SetComputerOperationCompleted Is Nothing) Then
            Me.SetComputerOperationCompleted = AddressOf Me.OnSetComputerOperationCompleted
        End If
        ' Returns at once. The outcome arrives only through SetComputerCompleted, raised from
        ' OnSetComputerOperationCompleted. The base class posts that callback through the
        ' asynchronous operation it creates for this call, which normally means on the
        ' synchronization context that was current here.
        Me.InvokeAsync("SetComputer", New Object() {sessionId, computerId, setComputerProperties}, Me.SetComputerOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetComputerOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetComputerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' SetComputer has no output, so only Error, Cancelled and UserState are passed on.
            ' Handlers must check Error before assuming the change was applied.
            RaiseEvent SetComputerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetComputerResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetComputerByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerHostName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setComputerProperties As SetComputerProperties)
        ' Identifies the computer by host name instead of id. The attribute's ResponseElementName
        ' makes the client expect SetComputerResponseByName as the reply wrapper, which keeps it
        ' distinct from SetComputer's reply in the same namespace.
        Me.Invoke("SetComputerByName", New Object() {sessionId, computerHostName, setComputerProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetComputerByName(ByVal sessionId As String, ByVal computerHostName As String, ByVal setComputerProperties As SetComputerProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array is read in the order of SetComputerByName's parameters. Swapping
        ' computerHostName and setComputerProperties here would serialize each value under the
        ' other's element name.
        Return Me.BeginInvoke("SetComputerByName", New Object() {sessionId, computerHostName, setComputerProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetComputerByName(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call begun by BeginSetComputerByName and rethrows any fault. Passing an
        ' IAsyncResult from a different Begin method mixes up the two operations.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetComputerByNameAsync(ByVal sessionId As String, ByVal computerHostName As String, ByVal setComputerProperties As SetComputerProperties)
        ' Convenience overload: it forwards Nothing as userState, with the same consequence for
        ' telling calls apart as in the SetComputer overload.
        Me.SetComputerByNameAsync(sessionId, computerHostName, setComputerProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetComputerByNameAsync(ByVal sessionId As String, ByVal computerHostName As String, ByVal setComputerProperties As SetComputerProperties, ByVal userState As Object)
        If (Me.SetComputerByNameOperationCompleted Is Nothing) Then
            Me.SetComputerByNameOperationCompleted = AddressOf Me.OnSetComputerByNameOperationCompleted
        End If
        ' Completion goes to OnSetComputerByNameOperationCompleted rather than to the SetComputer
        ' callback, so handlers of the two events never receive each other's results.
        Me.InvokeAsync("SetComputerByName", New Object() {sessionId, computerHostName, setComputerProperties}, Me.SetComputerByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetComputerByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetComputerByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Carries only error, cancel flag and user state, since SetComputerByName returns
            ' nothing.
            RaiseEvent SetComputerByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetUserProfile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userProfileId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setUserProfileProperties As SetUserProfileProperties)
        ' Keys the profile by id. The method below is the name-keyed variant and sends the same
        ' properties object.
        Me.Invoke("SetUserProfile", New Object() {sessionId, userProfileId, setUserProfileProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetUserProfile(ByVal sessionId As String, ByVal userProfileId As String, ByVal setUserProfileProperties As SetUserProfileProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same three arguments in the same order as SetUserProfile. Finish with
        ' EndSetUserProfile to see whether the update failed.
        Return Me.BeginInvoke("SetUserProfile", New Object() {sessionId, userProfileId, setUserProfileProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetUserProfile(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows a fault raised by the update. Skipping this call leaves any error unobserved.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetUserProfileAsync(ByVal sessionId As String, ByVal userProfileId As String, ByVal setUserProfileProperties As SetUserProfileProperties)
        ' Sends Nothing as userState, so completions from this overload cannot be told apart by
        ' state.
        Me.SetUserProfileAsync(sessionId, userProfileId, setUserProfileProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetUserProfileAsync(ByVal sessionId As String, ByVal userProfileId As String, ByVal setUserProfileProperties As SetUserProfileProperties, ByVal userState As Object)
        If (Me.SetUserProfileOperationCompleted Is Nothing) Then
            Me.SetUserProfileOperationCompleted = AddressOf Me.OnSetUserProfileOperationCompleted
        End If
        ' Reuses the lazily created delegate from the check above, so every event-based
        ' SetUserProfile call on this instance completes through the same private method.
        Me.InvokeAsync("SetUserProfile", New Object() {sessionId, userProfileId, setUserProfileProperties}, Me.SetUserProfileOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetUserProfileOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetUserProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the outcome is forwarded. A set Error here means the profile update did not
            ' succeed as sent.
            RaiseEvent SetUserProfileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetUserProfileResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetUserProfileByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userProfileName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setUserProfileProperties As SetUserProfileProperties)
        ' Keys the profile by name. ResponseElementName is set to SetUserProfileResponseByName so
        ' the reply is matched to this operation and not to SetUserProfile.
        Me.Invoke("SetUserProfileByName", New Object() {sessionId, userProfileName, setUserProfileProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetUserProfileByName(ByVal sessionId As String, ByVal userProfileName As String, ByVal setUserProfileProperties As SetUserProfileProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same arguments and order as SetUserProfileByName. Pair with EndSetUserProfileByName.
        Return Me.BeginInvoke("SetUserProfileByName", New Object() {sessionId, userProfileName, setUserProfileProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetUserProfileByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetUserProfileByNameAsync(ByVal sessionId As String, ByVal userProfileName As String, ByVal setUserProfileProperties As SetUserProfileProperties)
        ' Forwards with Nothing as userState.
        Me.SetUserProfileByNameAsync(sessionId, userProfileName, setUserProfileProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetUserProfileByNameAsync(ByVal sessionId As String, ByVal userProfileName As String, ByVal setUserProfileProperties As SetUserProfileProperties, ByVal userState As Object)
        If (Me.SetUserProfileByNameOperationCompleted Is Nothing) Then
            Me.SetUserProfileByNameOperationCompleted = AddressOf Me.OnSetUserProfileByNameOperationCompleted
        End If
        ' Routed to its own completion delegate, kept apart from the id-keyed SetUserProfile one.
        Me.InvokeAsync("SetUserProfileByName", New Object() {sessionId, userProfileName, setUserProfileProperties}, Me.SetUserProfileByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetUserProfileByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetUserProfileByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Outcome only: error, cancel flag and state.
            RaiseEvent SetUserProfileByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteComputers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal computerType As ComputerType, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal computerIds() As String)
        ' Each id in computerIds is written as a stringElements element inside the array wrapper.
        ' An empty array therefore sends an empty wrapper, while Nothing sends a nil wrapper
        ' because the array is marked nullable. computerType carries no nullability setting.
        Me.Invoke("DeleteComputers", New Object() {sessionId, computerType, computerIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteComputers(ByVal sessionId As String, ByVal computerType As ComputerType, ByVal computerIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order is session id, computer type, then ids, matching DeleteComputers. Finish
        ' with EndDeleteComputers.
        Return Me.BeginInvoke("DeleteComputers", New Object() {sessionId, computerType, computerIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteComputers(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from the delete. A failure affecting only some ids is not reported
        ' separately, because there is no result.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteComputersAsync(ByVal sessionId As String, ByVal computerType As ComputerType, ByVal computerIds() As String)
        ' Forwards Nothing as userState.
        Me.DeleteComputersAsync(sessionId, computerType, computerIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteComputersAsync(ByVal sessionId As String, ByVal computerType As ComputerType, ByVal computerIds() As String, ByVal userState As Object)
        If (Me.DeleteComputersOperationCompleted Is Nothing) Then
            Me.DeleteComputersOperationCompleted = AddressOf Me.OnDeleteComputersOperationCompleted
        End If
        ' One completion delegate serves every concurrent DeleteComputers call on this instance.
        ' Only userState distinguishes them in the event.
        Me.InvokeAsync("DeleteComputers", New Object() {sessionId, computerType, computerIds}, Me.DeleteComputersOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteComputersOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteComputersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results are forwarded. Handlers learn only whether an error or cancellation
            ' occurred.
            RaiseEvent DeleteComputersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteComputersResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteComputersByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal computerType As ComputerType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal computerHostNames() As String)
        ' Same shape as DeleteComputers, with host names in place of ids and its own response
        ' element name. The two array attributes are listed in the opposite order, which does not
        ' change the XML produced.
        Me.Invoke("DeleteComputersByName", New Object() {sessionId, computerType, computerHostNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteComputersByName(ByVal sessionId As String, ByVal computerType As ComputerType, ByVal computerHostNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order matches DeleteComputersByName. Complete with EndDeleteComputersByName.
        Return Me.BeginInvoke("DeleteComputersByName", New Object() {sessionId, computerType, computerHostNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteComputersByName(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from deleting by host name.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteComputersByNameAsync(ByVal sessionId As String, ByVal computerType As ComputerType, ByVal computerHostNames() As String)
        ' Forwards Nothing as userState.
        Me.DeleteComputersByNameAsync(sessionId, computerType, computerHostNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteComputersByNameAsync(ByVal sessionId As String, ByVal computerType As ComputerType, ByVal computerHostNames() As String, ByVal userState As Object)
        If (Me.DeleteComputersByNameOperationCompleted Is Nothing) Then
            Me.DeleteComputersByNameOperationCompleted = AddressOf Me.OnDeleteComputersByNameOperationCompleted
        End If
        ' Completion is routed to the ByName callback, separate from the id-keyed delete.
        Me.InvokeAsync("DeleteComputersByName", New Object() {sessionId, computerType, computerHostNames}, Me.DeleteComputersByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteComputersByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteComputersByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Outcome only, as with the other delete operations.
            RaiseEvent DeleteComputersByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteUserProfiles(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal userProfileIds() As String)
        ' Unlike the computer deletes, no type argument is sent, only the session id and the
        ' profile ids. Each id is wrapped as a stringElements item, and a Nothing array is sent as
        ' nil.
        Me.Invoke("DeleteUserProfiles", New Object() {sessionId, userProfileIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteUserProfiles(ByVal sessionId As String, ByVal userProfileIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Two-element argument array, matching DeleteUserProfiles. Pair with
        ' EndDeleteUserProfiles.
        Return Me.BeginInvoke("DeleteUserProfiles", New Object() {sessionId, userProfileIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteUserProfiles(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from the profile delete.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUserProfilesAsync(ByVal sessionId As String, ByVal userProfileIds() As String)
        ' Forwards Nothing as userState.
        Me.DeleteUserProfilesAsync(sessionId, userProfileIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUserProfilesAsync(ByVal sessionId As String, ByVal userProfileIds() As String, ByVal userState As Object)
        If (Me.DeleteUserProfilesOperationCompleted Is Nothing) Then
            Me.DeleteUserProfilesOperationCompleted = AddressOf Me.OnDeleteUserProfilesOperationCompleted
        End If
        ' Completes through the delegate stored for DeleteUserProfiles.
        Me.InvokeAsync("DeleteUserProfiles", New Object() {sessionId, userProfileIds}, Me.DeleteUserProfilesOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUserProfilesOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteUserProfilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Outcome only: error, cancel flag and user state.
            RaiseEvent DeleteUserProfilesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteUserProfilesResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteUserProfilesByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal userProfileNames() As String)
        ' Name-keyed profile delete. It expects DeleteUserProfilesResponseByName as the reply
        ' wrapper.
        Me.Invoke("DeleteUserProfilesByName", New Object() {sessionId, userProfileNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteUserProfilesByName(ByVal sessionId As String, ByVal userProfileNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same order as DeleteUserProfilesByName. Finish with EndDeleteUserProfilesByName.
        Return Me.BeginInvoke("DeleteUserProfilesByName", New Object() {sessionId, userProfileNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteUserProfilesByName(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from the name-keyed profile delete.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUserProfilesByNameAsync(ByVal sessionId As String, ByVal userProfileNames() As String)
        ' Forwards Nothing as userState.
        Me.DeleteUserProfilesByNameAsync(sessionId, userProfileNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUserProfilesByNameAsync(ByVal sessionId As String, ByVal userProfileNames() As String, ByVal userState As Object)
        If (Me.DeleteUserProfilesByNameOperationCompleted Is Nothing) Then
            Me.DeleteUserProfilesByNameOperationCompleted = AddressOf Me.OnDeleteUserProfilesByNameOperationCompleted
        End If
        ' Uses its own completion delegate, separate from the id-keyed profile delete.
        Me.InvokeAsync("DeleteUserProfilesByName", New Object() {sessionId, userProfileNames}, Me.DeleteUserProfilesByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUserProfilesByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteUserProfilesByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Outcome only.
            RaiseEvent DeleteUserProfilesByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSoftwareJobsInComputer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwareJobIds() As String)
        ' Only the session id and the job ids go into the request; no computer id or name is part
        ' of the message. Each job id is wrapped as a stringElements item.
        Me.Invoke("DeleteSoftwareJobsInComputer", New Object() {sessionId, softwareJobIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteSoftwareJobsInComputer(ByVal sessionId As String, ByVal softwareJobIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two arguments as DeleteSoftwareJobsInComputer. Complete with
        ' EndDeleteSoftwareJobsInComputer.
        Return Me.BeginInvoke("DeleteSoftwareJobsInComputer", New Object() {sessionId, softwareJobIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteSoftwareJobsInComputer(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from the job delete.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwareJobsInComputerAsync(ByVal sessionId As String, ByVal softwareJobIds() As String)
        ' Forwards Nothing as userState.
        Me.DeleteSoftwareJobsInComputerAsync(sessionId, softwareJobIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwareJobsInComputerAsync(ByVal sessionId As String, ByVal softwareJobIds() As String, ByVal userState As Object)
        If (Me.DeleteSoftwareJobsInComputerOperationCompleted Is Nothing) Then
            Me.DeleteSoftwareJobsInComputerOperationCompleted = AddressOf Me.OnDeleteSoftwareJobsInComputerOperationCompleted
        End If
        ' Completes through the delegate stored for this job-delete operation.
        Me.InvokeAsync("DeleteSoftwareJobsInComputer", New Object() {sessionId, softwareJobIds}, Me.DeleteSoftwareJobsInComputerOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSoftwareJobsInComputerOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSoftwareJobsInComputerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Outcome only. Handlers get no list of which jobs were removed.
            RaiseEvent DeleteSoftwareJobsInComputerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateSoftwarePolicyResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePolicy2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createSoftwarePolicyProperties2 As CreateSoftwarePolicyProperties2) As <System.Xml.Serialization.XmlElementAttribute("softwarePolicyId", IsNullable:=true)> String
        ' The reply is read under the CreateSoftwarePolicyResponse2 wrapper. Its softwarePolicyId
        ' element, named by the return-value attribute, becomes the first entry of results.
        Dim results() As Object = Me.Invoke("CreateSoftwarePolicy2", New Object() {sessionId, unitGroupId, createSoftwarePolicyProperties2})
        ' Because the return element is nullable, a nil softwarePolicyId comes back as Nothing.
        ' Callers should check for it before using the id, for example as a key in a later call.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwarePolicy2(ByVal sessionId As String, ByVal unitGroupId As String, ByVal createSoftwarePolicyProperties2 As CreateSoftwarePolicyProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three arguments as CreateSoftwarePolicy2. The new id is available only from
        ' EndCreateSoftwarePolicy2.
        Return Me.BeginInvoke("CreateSoftwarePolicy2", New Object() {sessionId, unitGroupId, createSoftwarePolicyProperties2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwarePolicy2(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the reply if needed and rethrows any fault before the results are read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same extraction as the synchronous call: entry zero is the new policy id, or Nothing
        ' when the server sent nil.
        Return CType(results(0),String)
    End Function
    
End Class
