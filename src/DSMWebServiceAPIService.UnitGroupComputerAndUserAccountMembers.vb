' Wraps the SOAP operations that list the members of a unit group (user accounts, computers and
' user profiles) as a paged sequence of open, get and close calls. Open sends a session id, a
' group id, filters and a required-properties selector, and hands back a list handle plus a total
' count. Get takes a listHandle and a batch size and returns an array of property records, and
' Close takes the session id and listHandle. Each operation comes as a blocking call, a Begin/End
' pair and an event-based Async overload. The Async overloads share per-operation delegate fields
' and Completed events that connect InvokeAsync to subscribers.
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
    Public Overloads Sub CloseUnitGroupUnitGroupMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The completion delegate is created on the first async call and cached in its field, so
        ' later calls reuse the same callback instead of allocating a new one each time.
        If (Me.CloseUnitGroupUnitGroupMembersListOperationCompleted Is Nothing) Then
            Me.CloseUnitGroupUnitGroupMembersListOperationCompleted = AddressOf Me.OnCloseUnitGroupUnitGroupMembersListOperationCompleted
        End If
        ' The argument array must follow the SOAP input order (sessionId, then listHandle),
        ' because the base class pairs values with parameters by position, not by name.
        Me.InvokeAsync("CloseUnitGroupUnitGroupMembersList", New Object() {sessionId, listHandle}, Me.CloseUnitGroupUnitGroupMembersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseUnitGroupUnitGroupMembersListOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing when no handler is attached; in that case
        ' the completion is dropped without building event args.
        If (Not (Me.CloseUnitGroupUnitGroupMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Close returns nothing, so only the error, the cancel flag and the caller's userState
            ' are forwarded, in a plain AsyncCompletedEventArgs.
            RaiseEvent CloseUnitGroupUnitGroupMembersListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitGroupUserAccountMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("userAccountPropertyFilterArray", IsNullable:=false)> ByVal userAccountPropertyFilters() As UserAccountPropertyFilter, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUserAccounts As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUserAccountsSpecified As Boolean)
        ' Invoke looks up the SOAP attributes by this method-name string, so the string must match
        ' the method's own name. The four inputs are sent in declared order, and the call blocks
        ' until the response arrives; a SOAP fault is raised as an exception before any ByRef
        ' output is set.
        Dim results() As Object = Me.Invoke("OpenUnitGroupUserAccountMembersList", New Object() {sessionId, unitGroupId, userAccountPropertyFilters, userAccountPropertiesRequired})
        ' Invoke returns the response's output values in declaration order. For example, a reply
        ' holding a handle of 42 and a count of 7 gives results = {42, True, 7, True}, and index 0
        ' is the handle.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Each Specified flag reports whether the matching element was present in the reply. When
        ' it is False, the Nullable value beside it should not be relied on.
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUserAccounts = CType(results(2),System.Nullable(Of Long))
        totalNoOfUserAccountsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitGroupUserAccountMembersList(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userAccountPropertyFilters() As UserAccountPropertyFilter, ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later be passed
        ' to EndOpenUnitGroupUserAccountMembersList to obtain the outputs.
        Return Me.BeginInvoke("OpenUnitGroupUserAccountMembersList", New Object() {sessionId, unitGroupId, userAccountPropertyFilters, userAccountPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenUnitGroupUserAccountMembersList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUserAccounts As System.Nullable(Of Long), ByRef totalNoOfUserAccountsSpecified As Boolean)
        ' EndInvoke waits for the call started by the matching Begin call and rethrows any
        ' failure. The results then unpack exactly as in the blocking version, with the same index
        ' layout.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUserAccounts = CType(results(2),System.Nullable(Of Long))
        totalNoOfUserAccountsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitGroupUserAccountMembersListAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userAccountPropertyFilters() As UserAccountPropertyFilter, ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired)
        ' Passes Nothing as userState, so handlers cannot use the event args' UserState to tell
        ' apart several outstanding calls of this operation.
        Me.OpenUnitGroupUserAccountMembersListAsync(sessionId, unitGroupId, userAccountPropertyFilters, userAccountPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitGroupUserAccountMembersListAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userAccountPropertyFilters() As UserAccountPropertyFilter, ByVal userAccountPropertiesRequired As UserAccountPropertiesRequired, ByVal userState As Object)
        ' Same lazy caching of the completion callback as the other Async overloads in this class.
        If (Me.OpenUnitGroupUserAccountMembersListOperationCompleted Is Nothing) Then
            Me.OpenUnitGroupUserAccountMembersListOperationCompleted = AddressOf Me.OnOpenUnitGroupUserAccountMembersListOperationCompleted
        End If
        ' Input order matches the blocking Open call. userState travels with the request and comes
        ' back in the Completed event args.
        Me.InvokeAsync("OpenUnitGroupUserAccountMembersList", New Object() {sessionId, unitGroupId, userAccountPropertyFilters, userAccountPropertiesRequired}, Me.OpenUnitGroupUserAccountMembersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenUnitGroupUserAccountMembersListOperationCompleted(ByVal arg As Object)
        ' Raises nothing unless some handler is subscribed to
        ' OpenUnitGroupUserAccountMembersListCompleted.
        If (Not (Me.OpenUnitGroupUserAccountMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed to the typed event args, which unpack the handle,
            ' the count and their Specified flags from it.
            RaiseEvent OpenUnitGroupUserAccountMembersListCompleted(Me, New OpenUnitGroupUserAccountMembersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroupUserAccountMembers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUserAccounts As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitGroupUserAccountMembersReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("userAccountPropertiesArray", IsNullable:=false)> UserAccountProperties()
        ' The listHandle should be a handle obtained from an Open call. noOfUserAccounts sets how
        ' many records one call asks for, so reading a list of 250 in batches of 100 takes three
        ' Get calls.
        Dim results() As Object = Me.Invoke("GetUnitGroupUserAccountMembers", New Object() {sessionId, listHandle, noOfUserAccounts})
        ' The single return value sits at index 0. The response array is nullable, so the result
        ' can be Nothing as well as an empty array.
        Return CType(results(0),UserAccountProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitGroupUserAccountMembers(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUserAccounts As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The asynchronous start of GetUnitGroupUserAccountMembers, with the same three inputs in
        ' the same order.
        Return Me.BeginInvoke("GetUnitGroupUserAccountMembers", New Object() {sessionId, listHandle, noOfUserAccounts}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitGroupUserAccountMembers(ByVal asyncResult As System.IAsyncResult) As UserAccountProperties()
        ' Blocks until the paired Begin call finishes, and throws if it failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UserAccountProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupUserAccountMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUserAccounts As Long)
        ' Convenience overload that sends no userState.
        Me.GetUnitGroupUserAccountMembersAsync(sessionId, listHandle, noOfUserAccounts, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupUserAccountMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUserAccounts As Long, ByVal userState As Object)
        ' Caches the completion callback on first use.
        If (Me.GetUnitGroupUserAccountMembersOperationCompleted Is Nothing) Then
            Me.GetUnitGroupUserAccountMembersOperationCompleted = AddressOf Me.OnGetUnitGroupUserAccountMembersOperationCompleted
        End If
        ' When the call completes, OnGetUnitGroupUserAccountMembersOperationCompleted runs through
        ' the cached delegate.
        Me.InvokeAsync("GetUnitGroupUserAccountMembers", New Object() {sessionId, listHandle, noOfUserAccounts}, Me.GetUnitGroupUserAccountMembersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitGroupUserAccountMembersOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.GetUnitGroupUserAccountMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw Results, and the record array is read from index 0.
            RaiseEvent GetUnitGroupUserAccountMembersCompleted(Me, New GetUnitGroupUserAccountMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitGroupUserAccountMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Close has no outputs, so the Invoke result is discarded. A fault still surfaces as an
        ' exception from this call.
        Me.Invoke("CloseUnitGroupUserAccountMembersList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitGroupUserAccountMembersList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the close request.
        Return Me.BeginInvoke("CloseUnitGroupUserAccountMembersList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitGroupUserAccountMembersList(ByVal asyncResult As System.IAsyncResult)
        ' The return value is ignored. EndInvoke is called only to wait for completion and to
        ' rethrow any failure.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitGroupUserAccountMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with a Nothing userState.
        Me.CloseUnitGroupUserAccountMembersListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitGroupUserAccountMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Lazily assigns the completion callback, as the other Async overloads do.
        If (Me.CloseUnitGroupUserAccountMembersListOperationCompleted Is Nothing) Then
            Me.CloseUnitGroupUserAccountMembersListOperationCompleted = AddressOf Me.OnCloseUnitGroupUserAccountMembersListOperationCompleted
        End If
        ' The inputs are sessionId and listHandle, matching the blocking Close.
        Me.InvokeAsync("CloseUnitGroupUserAccountMembersList", New Object() {sessionId, listHandle}, Me.CloseUnitGroupUserAccountMembersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseUnitGroupUserAccountMembersListOperationCompleted(ByVal arg As Object)
        ' Returns quietly when nobody listens for CloseUnitGroupUserAccountMembersListCompleted.
        If (Not (Me.CloseUnitGroupUserAccountMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results to carry, so the base AsyncCompletedEventArgs is used.
            RaiseEvent CloseUnitGroupUserAccountMembersListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitGroupComputerMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("computerPropertyFilterArray", IsNullable:=false)> ByVal computerPropertyFilters() As ComputerPropertyFilter, ByVal computerPropertiesRequired As ComputerPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfComputers As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfComputersSpecified As Boolean)
        ' Unlike the user-account and user-profile versions, computerPropertiesRequired has no
        ' IsNullable setting. A Nothing value is therefore left out of the request rather than
        ' sent as an explicit nil element.
        Dim results() As Object = Me.Invoke("OpenUnitGroupComputerMembersList", New Object() {sessionId, unitGroupId, computerPropertyFilters, computerPropertiesRequired})
        ' Index 0 holds the computer list handle, in the same layout as the user-account Open.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' False when the reply carried no handle element.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total number of computers in the filtered list. It is paired with its Specified flag
        ' just below.
        totalNoOfComputers = CType(results(2),System.Nullable(Of Long))
        ' Set from index 3; check it before trusting totalNoOfComputers.
        totalNoOfComputersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitGroupComputerMembersList(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerPropertyFilters() As ComputerPropertyFilter, ByVal computerPropertiesRequired As ComputerPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start, with the same inputs as the blocking Open.
        Return Me.BeginInvoke("OpenUnitGroupComputerMembersList", New Object() {sessionId, unitGroupId, computerPropertyFilters, computerPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenUnitGroupComputerMembersList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfComputers As System.Nullable(Of Long), ByRef totalNoOfComputersSpecified As Boolean)
        ' Unpacks the four outputs in the same order as the blocking
        ' OpenUnitGroupComputerMembersList.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfComputers = CType(results(2),System.Nullable(Of Long))
        totalNoOfComputersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitGroupComputerMembersListAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerPropertyFilters() As ComputerPropertyFilter, ByVal computerPropertiesRequired As ComputerPropertiesRequired)
        ' Overload without userState that delegates to the five-argument version.
        Me.OpenUnitGroupComputerMembersListAsync(sessionId, unitGroupId, computerPropertyFilters, computerPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitGroupComputerMembersListAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerPropertyFilters() As ComputerPropertyFilter, ByVal computerPropertiesRequired As ComputerPropertiesRequired, ByVal userState As Object)
        ' The delegate is built once per proxy instance and then reused.
        If (Me.OpenUnitGroupComputerMembersListOperationCompleted Is Nothing) Then
            Me.OpenUnitGroupComputerMembersListOperationCompleted = AddressOf Me.OnOpenUnitGroupComputerMembersListOperationCompleted
        End If
        ' The cached callback is passed as the completion target, and userState is returned with
        ' the result.
        Me.InvokeAsync("OpenUnitGroupComputerMembersList", New Object() {sessionId, unitGroupId, computerPropertyFilters, computerPropertiesRequired}, Me.OpenUnitGroupComputerMembersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenUnitGroupComputerMembersListOperationCompleted(ByVal arg As Object)
        ' Completion is dropped when no handler is subscribed.
        If (Not (Me.OpenUnitGroupComputerMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args receive the Results array so handlers can read the handle and
            ' the count.
            RaiseEvent OpenUnitGroupComputerMembersListCompleted(Me, New OpenUnitGroupComputerMembersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroupComputerMembers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfComputers As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitGroupComputerMembersReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("computerPropertiesArray", IsNullable:=false)> ComputerProperties()
        ' noOfComputers is the batch size asked for on this page of the open list.
        Dim results() As Object = Me.Invoke("GetUnitGroupComputerMembers", New Object() {sessionId, listHandle, noOfComputers})
        ' The record array is the only output, at index 0. It may be Nothing because the return
        ' element is nullable.
        Return CType(results(0),ComputerProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitGroupComputerMembers(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfComputers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of a computer-member page fetch.
        Return Me.BeginInvoke("GetUnitGroupComputerMembers", New Object() {sessionId, listHandle, noOfComputers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitGroupComputerMembers(ByVal asyncResult As System.IAsyncResult) As ComputerProperties()
        ' Waits for the paired Begin call, rethrows failures and returns the page.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),ComputerProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupComputerMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfComputers As Long)
        ' Sends no userState.
        Me.GetUnitGroupComputerMembersAsync(sessionId, listHandle, noOfComputers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupComputerMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfComputers As Long, ByVal userState As Object)
        ' Lazy one-time creation of the completion callback.
        If (Me.GetUnitGroupComputerMembersOperationCompleted Is Nothing) Then
            Me.GetUnitGroupComputerMembersOperationCompleted = AddressOf Me.OnGetUnitGroupComputerMembersOperationCompleted
        End If
        ' Parameter order is sessionId, listHandle, noOfComputers, as in the blocking method.
        Me.InvokeAsync("GetUnitGroupComputerMembers", New Object() {sessionId, listHandle, noOfComputers}, Me.GetUnitGroupComputerMembersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitGroupComputerMembersOperationCompleted(ByVal arg As Object)
        ' The event is raised only when it has at least one handler.
        If (Not (Me.GetUnitGroupComputerMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are forwarded, and the handler reads the ComputerProperties array from them.
            RaiseEvent GetUnitGroupComputerMembersCompleted(Me, New GetUnitGroupComputerMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitGroupComputerMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' A blocking close of the computer list. Any fault is thrown to the caller.
        Me.Invoke("CloseUnitGroupComputerMembersList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitGroupComputerMembersList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the close without waiting for it to finish.
        Return Me.BeginInvoke("CloseUnitGroupComputerMembersList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitGroupComputerMembersList(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the close to finish and surfaces any error. There is nothing to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitGroupComputerMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Uses Nothing for userState.
        Me.CloseUnitGroupComputerMembersListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitGroupComputerMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' First use sets up the cached completion callback.
        If (Me.CloseUnitGroupComputerMembersListOperationCompleted Is Nothing) Then
            Me.CloseUnitGroupComputerMembersListOperationCompleted = AddressOf Me.OnCloseUnitGroupComputerMembersListOperationCompleted
        End If
        ' The same two inputs as the blocking close.
        Me.InvokeAsync("CloseUnitGroupComputerMembersList", New Object() {sessionId, listHandle}, Me.CloseUnitGroupComputerMembersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseUnitGroupComputerMembersListOperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached.
        If (Not (Me.CloseUnitGroupComputerMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only status is reported, because close yields no data.
            RaiseEvent CloseUnitGroupComputerMembersListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitGroupUserProfileMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("userProfilePropertyFilterArray", IsNullable:=false)> ByVal userProfilePropertyFilters() As UserProfilePropertyFilter, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUserProfiles As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> <System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUserProfilesSpecified As Boolean)
        ' Same open pattern for user profiles: four inputs are sent, and four outputs come back
        ' through ByRef parameters.
        Dim results() As Object = Me.Invoke("OpenUnitGroupUserProfileMembersList", New Object() {sessionId, unitGroupId, userProfilePropertyFilters, userProfilePropertiesRequired})
        ' Index 0 is the profile list handle.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' True only if the reply included the handle element.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' Index 2 carries the total number of matching user profiles.
        totalNoOfUserProfiles = CType(results(2),System.Nullable(Of Long))
        ' Presence flag for the total count. When it is False, totalNoOfUserProfiles should be
        ' ignored.
        totalNoOfUserProfilesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitGroupUserProfileMembersList(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userProfilePropertyFilters() As UserProfilePropertyFilter, ByVal userProfilePropertiesRequired As UserProfilePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the profile-list open asynchronously. The returned IAsyncResult identifies this
        ' call when its results are collected.
        Return Me.BeginInvoke("OpenUnitGroupUserProfileMembersList", New Object() {sessionId, unitGroupId, userProfilePropertyFilters, userProfilePropertiesRequired}, callback, asyncState)
    End Function
    
End Class
