' Calls a remote SOAP service from a partial class derived from SoapHttpClientProtocol. It covers
' a paged list of unit-group user-profile members (open, fetch, close), deleting and updating unit
' groups, and single-record lookups of unit groups, user accounts, computers and user profiles.
' Most operations come in three shapes: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and an event-based Async overload pair, whose completion goes through
' a lazily created delegate field to a private handler that raises the matching Completed event.
' The list handle returned by the open operation is the value that the fetch and close operations
' take, so those two depend on an earlier open. Responses come back as an object array that is
' unpacked by slot position.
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
    Public Overloads Sub EndOpenUnitGroupUserProfileMembersList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUserProfiles As System.Nullable(Of Long), ByRef totalNoOfUserProfilesSpecified As Boolean)
        ' EndInvoke waits for the request started with this IAsyncResult and returns the
        ' response's output values in order; a SOAP fault or transport failure is thrown here, so
        ' none of the assignments below run in that case.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slots follow the order of the out values, so a response unpacked as {42, True, 130,
        ' True} sets OpenListHandle to 42 with its flag True and totalNoOfUserProfiles to 130 with
        ' its flag True.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Each Specified boolean travels with the nullable value before it and reports whether
        ' that value came back; read the pair together rather than relying on the nullable alone.
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUserProfiles = CType(results(2),System.Nullable(Of Long))
        totalNoOfUserProfilesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitGroupUserProfileMembersListAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userProfilePropertyFilters() As UserProfilePropertyFilter, ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired)
        ' Forwards with Nothing as userState, so the Completed event's UserState is Nothing and a
        ' handler cannot tell overlapping calls of this operation apart by that value.
        Me.OpenUnitGroupUserProfileMembersListAsync(sessionId, unitGroupId, userProfilePropertyFilters, userProfilePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitGroupUserProfileMembersListAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userProfilePropertyFilters() As UserProfilePropertyFilter, ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created on the first asynchronous call and then kept in the
        ' field, so every later call of this operation reuses the same instance.
        If (Me.OpenUnitGroupUserProfileMembersListOperationCompleted Is Nothing) Then
            Me.OpenUnitGroupUserProfileMembersListOperationCompleted = AddressOf Me.OnOpenUnitGroupUserProfileMembersListOperationCompleted
        End If
        ' The argument array must match the server operation's parameter order; InvokeAsync
        ' returns at once and later calls the delegate with an InvokeCompletedEventArgs carrying
        ' results, error, cancel flag and userState.
        Me.InvokeAsync("OpenUnitGroupUserProfileMembersList", New Object() {sessionId, unitGroupId, userProfilePropertyFilters, userProfilePropertiesRequired}, Me.OpenUnitGroupUserProfileMembersListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs built by InvokeAsync when an asynchronous open
    ''' finishes.
    ''' </summary>
    Private Sub OnOpenUnitGroupUserProfileMembersListOperationCompleted(ByVal arg As Object)
        ' Checking the event's hidden backing field avoids building event arguments when no
        ' handler is attached; in that case the results and any error of this call are dropped
        ' without notice.
        If (Not (Me.OpenUnitGroupUserProfileMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array goes to the event-args constructor as is, together with the
            ' error, the cancel flag and the caller's state; no slot is converted here.
            RaiseEvent OpenUnitGroupUserProfileMembersListCompleted(Me, New OpenUnitGroupUserProfileMembersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroupUserProfileMembers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUserProfiles As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("userProfilePropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("GetUnitGroupUserProfileMembersReturn", IsNullable:=true)> UserProfileProperties()
        ' Invoke blocks while the three arguments are written as child elements of a wrapped
        ' request element in the operation's namespace; listHandle is the handle produced by the
        ' open operation.
        Dim results() As Object = Me.Invoke("GetUnitGroupUserProfileMembers", New Object() {sessionId, listHandle, noOfUserProfiles})
        ' Slot 0 holds the return value; the item attribute with IsNullable false rules out nil
        ' entries, but the array itself may be Nothing because its wrapper element is nullable.
        Return CType(results(0),UserProfileProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitGroupUserProfileMembers(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUserProfiles As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns without waiting; the callback fires on completion, and
        ' EndGetUnitGroupUserProfileMembers must then be called with the returned IAsyncResult to
        ' obtain the page or its error.
        Return Me.BeginInvoke("GetUnitGroupUserProfileMembers", New Object() {sessionId, listHandle, noOfUserProfiles}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitGroupUserProfileMembers(ByVal asyncResult As System.IAsyncResult) As UserProfileProperties()
        ' Any failure of the request begun above is raised from this call rather than from
        ' BeginInvoke.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UserProfileProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupUserProfileMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUserProfiles As Long)
        ' Convenience overload that starts the fetch with no caller state.
        Me.GetUnitGroupUserProfileMembersAsync(sessionId, listHandle, noOfUserProfiles, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupUserProfileMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUserProfiles As Long, ByVal userState As Object)
        ' Same lazy creation as the open operation, but with a field and handler of its own, so
        ' completions of different operations never share a delegate.
        If (Me.GetUnitGroupUserProfileMembersOperationCompleted Is Nothing) Then
            Me.GetUnitGroupUserProfileMembersOperationCompleted = AddressOf Me.OnGetUnitGroupUserProfileMembersOperationCompleted
        End If
        ' The request array holds the same three values in the same order as the blocking
        ' GetUnitGroupUserProfileMembers.
        Me.InvokeAsync("GetUnitGroupUserProfileMembers", New Object() {sessionId, listHandle, noOfUserProfiles}, Me.GetUnitGroupUserProfileMembersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitGroupUserProfileMembersOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, a fetched page is discarded here.
        If (Not (Me.GetUnitGroupUserProfileMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array is passed whole; the typed page of UserProfileProperties is taken
            ' from it by the event-args class.
            RaiseEvent GetUnitGroupUserProfileMembersCompleted(Me, New GetUnitGroupUserProfileMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitGroupUserProfileMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Invoke's return array is ignored because the operation yields no value, but a server
        ' fault still throws from this call.
        Me.Invoke("CloseUnitGroupUserProfileMembersList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitGroupUserProfileMembersList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Takes the same session and handle as the blocking close and returns the IAsyncResult
        ' needed by EndCloseUnitGroupUserProfileMembersList.
        Return Me.BeginInvoke("CloseUnitGroupUserProfileMembersList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitGroupUserProfileMembersList(ByVal asyncResult As System.IAsyncResult)
        ' Calling EndInvoke is still needed for an operation with no result: it waits for
        ' completion and is the only place a failure of the begun close is reported.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitGroupUserProfileMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Starts the close with no caller state.
        Me.CloseUnitGroupUserProfileMembersListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitGroupUserProfileMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The close has its own cached completion delegate, created once on first use.
        If (Me.CloseUnitGroupUserProfileMembersListOperationCompleted Is Nothing) Then
            Me.CloseUnitGroupUserProfileMembersListOperationCompleted = AddressOf Me.OnCloseUnitGroupUserProfileMembersListOperationCompleted
        End If
        ' Sends only the session and the list handle; no values come back.
        Me.InvokeAsync("CloseUnitGroupUserProfileMembersList", New Object() {sessionId, listHandle}, Me.CloseUnitGroupUserProfileMembersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseUnitGroupUserProfileMembersListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseUnitGroupUserProfileMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result exists, so a plain AsyncCompletedEventArgs is raised and subscribers see
            ' only the error, the cancel flag and their state.
            RaiseEvent CloseUnitGroupUserProfileMembersListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteUnitGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal unitGroupIds() As String)
        ' The array attributes write each id as a stringElements element inside a unitGroupIds
        ' wrapper; an empty array sends an empty wrapper, and Nothing sends a nil element instead
        ' of leaving it out.
        Me.Invoke("DeleteUnitGroups", New Object() {sessionId, unitGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteUnitGroups(ByVal sessionId As String, ByVal unitGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The id array is placed in the request as passed; elements changed before serialisation
        ' runs may change what is sent.
        Return Me.BeginInvoke("DeleteUnitGroups", New Object() {sessionId, unitGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteUnitGroups(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the delete and rethrows any failure; there is nothing to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUnitGroupsAsync(ByVal sessionId As String, ByVal unitGroupIds() As String)
        ' Starts the delete with no caller state.
        Me.DeleteUnitGroupsAsync(sessionId, unitGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUnitGroupsAsync(ByVal sessionId As String, ByVal unitGroupIds() As String, ByVal userState As Object)
        ' Lazily creates and caches the delete completion delegate.
        If (Me.DeleteUnitGroupsOperationCompleted Is Nothing) Then
            Me.DeleteUnitGroupsOperationCompleted = AddressOf Me.OnDeleteUnitGroupsOperationCompleted
        End If
        ' InvokeAsync returns before the delete completes; success or failure is known only from
        ' the DeleteUnitGroupsCompleted event.
        Me.InvokeAsync("DeleteUnitGroups", New Object() {sessionId, unitGroupIds}, Me.DeleteUnitGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUnitGroupsOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a failed delete goes unnoticed by the caller.
        If (Not (Me.DeleteUnitGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like the close operation, completion carries no results, only error, cancel flag and
            ' state.
            RaiseEvent DeleteUnitGroupsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetUnitGroupReturn", IsNullable:=true)> UnitGroupProperties
        ' Each argument is nullable, so Nothing for unitGroupPropertiesRequired is sent as a nil
        ' element rather than omitted.
        Dim results() As Object = Me.Invoke("GetUnitGroup", New Object() {sessionId, unitGroupId, unitGroupPropertiesRequired})
        ' The return element is nullable, so a nil response becomes Nothing here and callers need
        ' to handle that case.
        Return CType(results(0),UnitGroupProperties)
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as GetUnitGroup; finish with EndGetUnitGroup on the returned
        ' IAsyncResult.
        Return Me.BeginInvoke("GetUnitGroup", New Object() {sessionId, unitGroupId, unitGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitGroup(ByVal asyncResult As System.IAsyncResult) As UnitGroupProperties
        ' Rethrows any failure of the begun lookup before the cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 is the only value in the response and is cast to UnitGroupProperties, possibly
        ' Nothing.
        Return CType(results(0),UnitGroupProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired)
        ' Starts the lookup with no caller state.
        Me.GetUnitGroupAsync(sessionId, unitGroupId, unitGroupPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired, ByVal userState As Object)
        ' Caches the lookup's completion delegate after first use.
        If (Me.GetUnitGroupOperationCompleted Is Nothing) Then
            Me.GetUnitGroupOperationCompleted = AddressOf Me.OnGetUnitGroupOperationCompleted
        End If
        ' The request array matches the blocking GetUnitGroup, so both paths send identical
        ' requests.
        Me.InvokeAsync("GetUnitGroup", New Object() {sessionId, unitGroupId, unitGroupPropertiesRequired}, Me.GetUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitGroupOperationCompleted(ByVal arg As Object)
        ' Results are dropped when no handler has subscribed to GetUnitGroupCompleted.
        If (Not (Me.GetUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The full Results array is handed to the typed event-args class along with error,
            ' cancel flag and state.
            RaiseEvent GetUnitGroupCompleted(Me, New GetUnitGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserAccount(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userAccountId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetUserAccountReturn", IsNullable:=true)> UserAccountProperties
        ' The required-properties object is sent under the userAccountPropertiesRequired element;
        ' as with the other lookups, Nothing goes as nil.
        Dim results() As Object = Me.Invoke("GetUserAccount", New Object() {sessionId, userAccountId, userAccountPropertiesRequired})
        ' A nil GetUserAccountReturn element yields Nothing from this cast.
        Return CType(results(0),UserAccountProperties)
    End Function
    
    '''<remarks/>
    Public Function BeginGetUserAccount(ByVal sessionId As String, ByVal userAccountId As String, ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the account lookup; EndGetUserAccount must be called with the returned
        ' IAsyncResult.
        Return Me.BeginInvoke("GetUserAccount", New Object() {sessionId, userAccountId, userAccountPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUserAccount(ByVal asyncResult As System.IAsyncResult) As UserAccountProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns slot 0, the only value the response carries.
        Return CType(results(0),UserAccountProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserAccountAsync(ByVal sessionId As String, ByVal userAccountId As String, ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired)
        ' Starts the account lookup with no caller state.
        Me.GetUserAccountAsync(sessionId, userAccountId, userAccountPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserAccountAsync(ByVal sessionId As String, ByVal userAccountId As String, ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired, ByVal userState As Object)
        ' Creates the account completion delegate once and reuses it afterwards.
        If (Me.GetUserAccountOperationCompleted Is Nothing) Then
            Me.GetUserAccountOperationCompleted = AddressOf Me.OnGetUserAccountOperationCompleted
        End If
        ' Completion is reported only through GetUserAccountCompleted.
        Me.InvokeAsync("GetUserAccount", New Object() {sessionId, userAccountId, userAccountPropertiesRequired}, Me.GetUserAccountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserAccountOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the account data and any error are discarded.
        If (Not (Me.GetUserAccountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserAccountCompleted(Me, New GetUserAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetComputer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerPropertiesRequired As ComputerPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetComputerReturn", IsNullable:=true)> ComputerProperties
        ' Blocks until the computer record returns; computerId and computerPropertiesRequired may
        ' each be sent as nil.
        Dim results() As Object = Me.Invoke("GetComputer", New Object() {sessionId, computerId, computerPropertiesRequired})
        ' A nil GetComputerReturn element becomes Nothing.
        Return CType(results(0),ComputerProperties)
    End Function
    
    '''<remarks/>
    Public Function BeginGetComputer(ByVal sessionId As String, ByVal computerId As String, ByVal computerPropertiesRequired As ComputerPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the computer lookup; EndGetComputer must follow with the returned IAsyncResult.
        Return Me.BeginInvoke("GetComputer", New Object() {sessionId, computerId, computerPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetComputer(ByVal asyncResult As System.IAsyncResult) As ComputerProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Any failure surfaces in EndInvoke before this cast runs.
        Return CType(results(0),ComputerProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetComputerAsync(ByVal sessionId As String, ByVal computerId As String, ByVal computerPropertiesRequired As ComputerPropertiesRequired)
        ' Starts the computer lookup with no caller state.
        Me.GetComputerAsync(sessionId, computerId, computerPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetComputerAsync(ByVal sessionId As String, ByVal computerId As String, ByVal computerPropertiesRequired As ComputerPropertiesRequired, ByVal userState As Object)
        ' Lazily creates the computer completion delegate.
        If (Me.GetComputerOperationCompleted Is Nothing) Then
            Me.GetComputerOperationCompleted = AddressOf Me.OnGetComputerOperationCompleted
        End If
        ' Same argument order as the blocking GetComputer.
        Me.InvokeAsync("GetComputer", New Object() {sessionId, computerId, computerPropertiesRequired}, Me.GetComputerOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetComputerOperationCompleted(ByVal arg As Object)
        ' No subscriber means the computer result is discarded.
        If (Not (Me.GetComputerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetComputerCompleted(Me, New GetComputerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserProfile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userProfileId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetUserProfileReturn", IsNullable:=true)> UserProfileProperties
        ' The single-profile lookup returns the same UserProfileProperties type as each item in
        ' the paged member list.
        Dim results() As Object = Me.Invoke("GetUserProfile", New Object() {sessionId, userProfileId, userProfilePropertiesRequired})
        ' A nil GetUserProfileReturn element becomes Nothing.
        Return CType(results(0),UserProfileProperties)
    End Function
    
    '''<remarks/>
    Public Function BeginGetUserProfile(ByVal sessionId As String, ByVal userProfileId As String, ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the profile lookup; EndGetUserProfile must follow with the returned IAsyncResult.
        Return Me.BeginInvoke("GetUserProfile", New Object() {sessionId, userProfileId, userProfilePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUserProfile(ByVal asyncResult As System.IAsyncResult) As UserProfileProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Failures surface in EndInvoke before this cast.
        Return CType(results(0),UserProfileProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserProfileAsync(ByVal sessionId As String, ByVal userProfileId As String, ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired)
        ' Starts the profile lookup with no caller state.
        Me.GetUserProfileAsync(sessionId, userProfileId, userProfilePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserProfileAsync(ByVal sessionId As String, ByVal userProfileId As String, ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired, ByVal userState As Object)
        ' Lazily creates the profile completion delegate.
        If (Me.GetUserProfileOperationCompleted Is Nothing) Then
            Me.GetUserProfileOperationCompleted = AddressOf Me.OnGetUserProfileOperationCompleted
        End If
        ' Completion is reported only through GetUserProfileCompleted.
        Me.InvokeAsync("GetUserProfile", New Object() {sessionId, userProfileId, userProfilePropertiesRequired}, Me.GetUserProfileOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserProfileOperationCompleted(ByVal arg As Object)
        ' No subscriber means the profile result is discarded.
        If (Not (Me.GetUserProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserProfileCompleted(Me, New GetUserProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupProperties As SetUnitGroupProperties)
        ' The SetUnitGroupProperties object is written under the element name unitGroupProperties;
        ' nothing is returned, but a server fault throws here.
        Me.Invoke("SetUnitGroup", New Object() {sessionId, unitGroupProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetUnitGroup(ByVal sessionId As String, ByVal unitGroupProperties As SetUnitGroupProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the update; EndSetUnitGroup must be called to learn whether it failed.
        Return Me.BeginInvoke("SetUnitGroup", New Object() {sessionId, unitGroupProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the update and rethrows any failure; there is no result.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupProperties As SetUnitGroupProperties)
        ' Starts the update with no caller state.
        Me.SetUnitGroupAsync(sessionId, unitGroupProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupProperties As SetUnitGroupProperties, ByVal userState As Object)
        ' Lazily creates the update completion delegate.
        If (Me.SetUnitGroupOperationCompleted Is Nothing) Then
            Me.SetUnitGroupOperationCompleted = AddressOf Me.OnSetUnitGroupOperationCompleted
        End If
        ' The update is only known to have succeeded once SetUnitGroupCompleted reports no error.
        Me.InvokeAsync("SetUnitGroup", New Object() {sessionId, unitGroupProperties}, Me.SetUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetUnitGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result exists, so plain AsyncCompletedEventArgs carries only the error, the
            ' cancel flag and the caller's state.
            RaiseEvent SetUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
