' Client-side calls to a SOAP web service that manage a domain group's membership: two operations
' remove domains or nested domain groups from a group, and two paged listings read a group's
' member domain groups or member domains. The operations come in up to four forms that share one
' path through the base SoapHttpClientProtocol: a blocking call through Invoke, a Begin/End pair
' through BeginInvoke and EndInvoke, and event-based Async overloads through InvokeAsync, whose
' completion handler raises a matching Completed event. A listing is read in three steps. The open
' call returns a list handle and a total count, and the get and close calls take that handle back
' as listHandle, together with the same sessionId. The OperationCompleted delegate fields are
' created on the first Async call and reused on later ones.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Document/literal wrapped style means the request body is a single element named after the
    ''' operation in the request namespace, with one child per parameter in declaration order.
    ''' Because of IsNullable:=true, a Nothing sessionId or domainGroupId is sent as a nil element
    ''' rather than left out. The domainUUIDs array becomes one element whose items are each written
    ''' as stringElements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkDomainsFromDomainGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal domainUUIDs() As String)
        ' Invoke looks up this method's SOAP metadata by the name string, so the string must match
        ' the method name exactly, and the object array must list the arguments in the declared
        ' parameter order. Nothing is returned, and a SOAP fault from the service comes back as an
        ' exception thrown by Invoke.
        Me.Invoke("UnlinkDomainsFromDomainGroup", New Object() {sessionId, domainGroupId, domainUUIDs})
    End Sub
    
    Public Function BeginUnlinkDomainsFromDomainGroup(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once without waiting for the reply. The IAsyncResult must later go to
        ' EndUnlinkDomainsFromDomainGroup, and callback and asyncState are handed through
        ' unchanged.
        Return Me.BeginInvoke("UnlinkDomainsFromDomainGroup", New Object() {sessionId, domainGroupId, domainUUIDs}, callback, asyncState)
    End Function
    
    Public Sub EndUnlinkDomainsFromDomainGroup(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke blocks until the call has finished and rethrows any fault. Its result array is
        ' discarded because this operation has no outputs.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub UnlinkDomainsFromDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainUUIDs() As String)
        ' Forwards with Nothing as the user state, so the Completed event for this call reports a
        ' UserState of Nothing.
        Me.UnlinkDomainsFromDomainGroupAsync(sessionId, domainGroupId, domainUUIDs, Nothing)
    End Sub
    
    Public Overloads Sub UnlinkDomainsFromDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainUUIDs() As String, ByVal userState As Object)
        ' The callback delegate is built once and cached in the field, so later Async calls reuse
        ' the same instance instead of allocating a new one.
        If (Me.UnlinkDomainsFromDomainGroupOperationCompleted Is Nothing) Then
            Me.UnlinkDomainsFromDomainGroupOperationCompleted = AddressOf Me.OnUnlinkDomainsFromDomainGroupOperationCompleted
        End If
        ' InvokeAsync returns immediately. When the exchange ends, the cached delegate receives an
        ' InvokeCompletedEventArgs holding any error, the cancel flag and the userState given
        ' here.
        Me.InvokeAsync("UnlinkDomainsFromDomainGroup", New Object() {sessionId, domainGroupId, domainUUIDs}, Me.UnlinkDomainsFromDomainGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnlinkDomainsFromDomainGroupOperationCompleted(ByVal arg As Object)
        ' Reads the event's hidden backing field. If no handler is subscribed, the outcome is
        ' dropped, including any error the call produced.
        If (Not (Me.UnlinkDomainsFromDomainGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlinking has no outputs, so plain AsyncCompletedEventArgs carries only Error,
            ' Cancelled and UserState, and invokeArgs.Results is not read.
            RaiseEvent UnlinkDomainsFromDomainGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal layout as the domain unlink, except that the third parameter lists
    ''' nested domain group ids, again written as stringElements items.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkDomainGroupsFromDomainGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal domainGroupIds() As String)
        ' The name string and the argument order must stay in step with the method signature, as
        ' Invoke depends on both.
        Me.Invoke("UnlinkDomainGroupsFromDomainGroup", New Object() {sessionId, domainGroupId, domainGroupIds})
    End Sub
    
    Public Function BeginUnlinkDomainGroupsFromDomainGroup(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pair the returned IAsyncResult with EndUnlinkDomainGroupsFromDomainGroup to complete the
        ' call and surface any fault.
        Return Me.BeginInvoke("UnlinkDomainGroupsFromDomainGroup", New Object() {sessionId, domainGroupId, domainGroupIds}, callback, asyncState)
    End Function
    
    Public Sub EndUnlinkDomainGroupsFromDomainGroup(ByVal asyncResult As System.IAsyncResult)
        ' Waits for completion if needed and rethrows a fault. There are no outputs to unpack.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub UnlinkDomainGroupsFromDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupIds() As String)
        ' Passes Nothing as user state, so handlers cannot tell overlapping calls of this
        ' operation apart by UserState.
        Me.UnlinkDomainGroupsFromDomainGroupAsync(sessionId, domainGroupId, domainGroupIds, Nothing)
    End Sub
    
    Public Overloads Sub UnlinkDomainGroupsFromDomainGroupAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupIds() As String, ByVal userState As Object)
        ' The delegate is created lazily on the first call and kept for reuse.
        If (Me.UnlinkDomainGroupsFromDomainGroupOperationCompleted Is Nothing) Then
            Me.UnlinkDomainGroupsFromDomainGroupOperationCompleted = AddressOf Me.OnUnlinkDomainGroupsFromDomainGroupOperationCompleted
        End If
        Me.InvokeAsync("UnlinkDomainGroupsFromDomainGroup", New Object() {sessionId, domainGroupId, domainGroupIds}, Me.UnlinkDomainGroupsFromDomainGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnlinkDomainGroupsFromDomainGroupOperationCompleted(ByVal arg As Object)
        ' With no subscriber the result, error included, is ignored.
        If (Not (Me.UnlinkDomainGroupsFromDomainGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error, Cancelled and UserState are forwarded, since this operation returns
            ' nothing.
            RaiseEvent UnlinkDomainGroupsFromDomainGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a server-side list of the group's member domain groups. Only sessionId, domainGroupId
    ''' and domainGroupPropertiesRequired go into the request. The four ByRef parameters are outputs
    ''' filled from the response, and XmlIgnore on the two Boolean flags keeps them out of the
    ''' message as elements of their own.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenDomainGroupDomainGroupMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupId As String, _
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDomainGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDomainGroupsSpecified As Boolean)
        ' The response array holds the outputs by position: index 0 is the handle, 1 its presence
        ' flag, 2 the total count and 3 that count's presence flag.
        Dim results() As Object = Me.Invoke("OpenDomainGroupDomainGroupMembersList", New Object() {sessionId, domainGroupId, domainGroupPropertiesRequired})
        ' Worked case: if results is {42L, True, 7L, True}, openListHandle becomes 42 and
        ' totalNoOfDomainGroups becomes 7. A nil handle yields Nothing here.
        ' GetDomainGroupDomainGroupMembers and CloseDomainGroupDomainGroupMembersList take a plain
        ' Long, so callers must check HasValue before paging or closing.
        openListHandle = CType(results(0),System.Nullable(Of Long))
        ' Under the XmlSerializer Specified convention, this flag reports whether the handle
        ' element appeared in the response.
        openListHandleSpecified = CType(results(1),Boolean)
        totalNoOfDomainGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfDomainGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' The Begin form sends the same three inputs. The handle and count only become available
    ''' through the matching End call.
    ''' </summary>
    Public Function BeginOpenDomainGroupDomainGroupMembersList(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenDomainGroupDomainGroupMembersList", New Object() {sessionId, domainGroupId, domainGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Sub EndOpenDomainGroupDomainGroupMembersList(ByVal asyncResult As System.IAsyncResult, ByRef openListHandle As System.Nullable(Of Long), ByRef openListHandleSpecified As Boolean, ByRef totalNoOfDomainGroups As System.Nullable(Of Long), ByRef totalNoOfDomainGroupsSpecified As Boolean)
        ' EndInvoke rethrows any fault before the outputs are read. The array uses the same index
        ' layout as the blocking call, so both must change together if the response shape changes.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        openListHandle = CType(results(0),System.Nullable(Of Long))
        openListHandleSpecified = CType(results(1),Boolean)
        totalNoOfDomainGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfDomainGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Overloads Sub OpenDomainGroupDomainGroupMembersListAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired)
        ' Forwards with a Nothing user state.
        Me.OpenDomainGroupDomainGroupMembersListAsync(sessionId, domainGroupId, domainGroupPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenDomainGroupDomainGroupMembersListAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainGroupPropertiesRequired As DomainGroupPropertiesRequired, ByVal userState As Object)
        ' The delegate is cached on first use, in the same way as the unlink operations.
        If (Me.OpenDomainGroupDomainGroupMembersListOperationCompleted Is Nothing) Then
            Me.OpenDomainGroupDomainGroupMembersListOperationCompleted = AddressOf Me.OnOpenDomainGroupDomainGroupMembersListOperationCompleted
        End If
        ' InvokeAsync collects the four outputs into InvokeCompletedEventArgs.Results for the
        ' completion handler.
        Me.InvokeAsync("OpenDomainGroupDomainGroupMembersList", New Object() {sessionId, domainGroupId, domainGroupPropertiesRequired}, Me.OpenDomainGroupDomainGroupMembersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenDomainGroupDomainGroupMembersListOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the list handle from this call is never reported, so the list
        ' it opened cannot be closed through this path.
        If (Not (Me.OpenDomainGroupDomainGroupMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the unlink handlers, this one passes the output array invokeArgs.Results into
            ' the event arguments along with the error, cancel flag and user state.
            RaiseEvent OpenDomainGroupDomainGroupMembersListCompleted(Me, New OpenDomainGroupDomainGroupMembersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads one page of an open list. listHandle, fromIndex and noOfDomainGroups are plain Long
    ''' values, so they are always sent and can never be nil. The reply array is named
    ''' arrayOfDomainGroupProperties, with domainGroupProperties items. Because that array is
    ''' nullable, a nil reply comes back as Nothing rather than as an empty array, so callers should
    ''' handle both.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomainGroupDomainGroupMembers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDomainGroups As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfDomainGroupProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("domainGroupProperties", IsNullable:=false)> DomainGroupProperties()
        ' listHandle should be the value obtained from OpenDomainGroupDomainGroupMembersList in
        ' the same session, and the page window is given by fromIndex and noOfDomainGroups.
        Dim results() As Object = Me.Invoke("GetDomainGroupDomainGroupMembers", New Object() {sessionId, listHandle, fromIndex, noOfDomainGroups})
        ' The page is the only output, so it sits at index 0.
        Return CType(results(0),DomainGroupProperties())
    End Function
    
    Public Function BeginGetDomainGroupDomainGroupMembers(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDomainGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same four inputs as the blocking call. The page is obtained from
        ' EndGetDomainGroupDomainGroupMembers.
        Return Me.BeginInvoke("GetDomainGroupDomainGroupMembers", New Object() {sessionId, listHandle, fromIndex, noOfDomainGroups}, callback, asyncState)
    End Function
    
    Public Function EndGetDomainGroupDomainGroupMembers(ByVal asyncResult As System.IAsyncResult) As DomainGroupProperties()
        ' Rethrows any fault, then takes the page from index 0, as in the blocking form.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DomainGroupProperties())
    End Function
    
    Public Overloads Sub GetDomainGroupDomainGroupMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDomainGroups As Long)
        ' Forwards with Nothing as the user state.
        Me.GetDomainGroupDomainGroupMembersAsync(sessionId, listHandle, fromIndex, noOfDomainGroups, Nothing)
    End Sub
    
    Public Overloads Sub GetDomainGroupDomainGroupMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDomainGroups As Long, ByVal userState As Object)
        If (Me.GetDomainGroupDomainGroupMembersOperationCompleted Is Nothing) Then
            Me.GetDomainGroupDomainGroupMembersOperationCompleted = AddressOf Me.OnGetDomainGroupDomainGroupMembersOperationCompleted
        End If
        ' When several pages are requested concurrently, the userState passed here is the only way
        ' the Completed handler can tell which request a result belongs to.
        Me.InvokeAsync("GetDomainGroupDomainGroupMembers", New Object() {sessionId, listHandle, fromIndex, noOfDomainGroups}, Me.GetDomainGroupDomainGroupMembersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDomainGroupDomainGroupMembersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDomainGroupDomainGroupMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes invokeArgs.Results so the returned page travels with the event arguments.
            RaiseEvent GetDomainGroupDomainGroupMembersCompleted(Me, New GetDomainGroupDomainGroupMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Ends the listing opened by OpenDomainGroupDomainGroupMembersList. It takes the same
    ''' sessionId and the handle from that open call, and returns nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseDomainGroupDomainGroupMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' A fault, for example one caused by a handle that is unknown to the service, is thrown
        ' from Invoke.
        Me.Invoke("CloseDomainGroupDomainGroupMembersList", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseDomainGroupDomainGroupMembersList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Finish with EndCloseDomainGroupDomainGroupMembersList to observe any fault.
        Return Me.BeginInvoke("CloseDomainGroupDomainGroupMembersList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    Public Sub EndCloseDomainGroupDomainGroupMembersList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseDomainGroupDomainGroupMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseDomainGroupDomainGroupMembersListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseDomainGroupDomainGroupMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The delegate is created on the first call and reused afterwards.
        If (Me.CloseDomainGroupDomainGroupMembersListOperationCompleted Is Nothing) Then
            Me.CloseDomainGroupDomainGroupMembersListOperationCompleted = AddressOf Me.OnCloseDomainGroupDomainGroupMembersListOperationCompleted
        End If
        Me.InvokeAsync("CloseDomainGroupDomainGroupMembersList", New Object() {sessionId, listHandle}, Me.CloseDomainGroupDomainGroupMembersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseDomainGroupDomainGroupMembersListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseDomainGroupDomainGroupMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No outputs exist, so only Error, Cancelled and UserState are forwarded.
            RaiseEvent CloseDomainGroupDomainGroupMembersListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a list of the group's member domains. Unlike the domain group listing, it also sends
    ''' domainPropertyFilters, an array whose items are each written as domainPropertyFilter. Item
    ''' elements are not nullable, while the array itself is nullable, so a Nothing array goes out
    ''' as a nil element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenDomainGroupDomainMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("domainPropertyFilter", IsNullable:=false)> ByVal domainPropertyFilters() As DomainPropertyFilter, ByVal domainPropertiesRequired As DomainPropertiesRequired, _
            <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDomains As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDomainsSpecified As Boolean)
        ' Four inputs are sent in declared order. The outputs come back in the same four-slot
        ' layout as the group listing: handle, its flag, domain count, its flag.
        Dim results() As Object = Me.Invoke("OpenDomainGroupDomainMembersList", New Object() {sessionId, domainGroupId, domainPropertyFilters, domainPropertiesRequired})
        ' A nil handle becomes Nothing, and callers must check HasValue before passing it as the
        ' Long listHandle of the get and close calls.
        openListHandle = CType(results(0),System.Nullable(Of Long))
        openListHandleSpecified = CType(results(1),Boolean)
        ' Worked case: results {9L, True, 120L, True} gives a handle of 9 and 120 as
        ' totalNoOfDomains.
        totalNoOfDomains = CType(results(2),System.Nullable(Of Long))
        totalNoOfDomainsSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Function BeginOpenDomainGroupDomainMembersList(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainPropertyFilters() As DomainPropertyFilter, ByVal domainPropertiesRequired As DomainPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The filter array is passed by reference inside the argument array, so changing it before
        ' the request is serialized alters what is sent.
        Return Me.BeginInvoke("OpenDomainGroupDomainMembersList", New Object() {sessionId, domainGroupId, domainPropertyFilters, domainPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Sub EndOpenDomainGroupDomainMembersList(ByVal asyncResult As System.IAsyncResult, ByRef openListHandle As System.Nullable(Of Long), ByRef openListHandleSpecified As Boolean, ByRef totalNoOfDomains As System.Nullable(Of Long), ByRef totalNoOfDomainsSpecified As Boolean)
        ' The same index layout as the blocking call applies here, and any fault is rethrown
        ' first.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        openListHandle = CType(results(0),System.Nullable(Of Long))
        openListHandleSpecified = CType(results(1),Boolean)
        totalNoOfDomains = CType(results(2),System.Nullable(Of Long))
        totalNoOfDomainsSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Overloads Sub OpenDomainGroupDomainMembersListAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainPropertyFilters() As DomainPropertyFilter, ByVal domainPropertiesRequired As DomainPropertiesRequired)
        ' Forwards with Nothing as the user state.
        Me.OpenDomainGroupDomainMembersListAsync(sessionId, domainGroupId, domainPropertyFilters, domainPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenDomainGroupDomainMembersListAsync(ByVal sessionId As String, ByVal domainGroupId As String, ByVal domainPropertyFilters() As DomainPropertyFilter, ByVal domainPropertiesRequired As DomainPropertiesRequired, ByVal userState As Object)
        If (Me.OpenDomainGroupDomainMembersListOperationCompleted Is Nothing) Then
            Me.OpenDomainGroupDomainMembersListOperationCompleted = AddressOf Me.OnOpenDomainGroupDomainMembersListOperationCompleted
        End If
        ' The Completed event receives the handle and count through
        ' InvokeCompletedEventArgs.Results.
        Me.InvokeAsync("OpenDomainGroupDomainMembersList", New Object() {sessionId, domainGroupId, domainPropertyFilters, domainPropertiesRequired}, Me.OpenDomainGroupDomainMembersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenDomainGroupDomainMembersListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenDomainGroupDomainMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw output array is passed to the event arguments together with the error,
            ' cancel flag and user state.
            RaiseEvent OpenDomainGroupDomainMembersListCompleted(Me, New OpenDomainGroupDomainMembersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads one page of domains from a list opened by OpenDomainGroupDomainMembersList. The reply
    ''' array is named arrayOfDomainProperties, with domainProperties items, and may come back as
    ''' Nothing when the reply is nil.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomainGroupDomainMembers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDomains As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfDomainProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("domainProperties", IsNullable:=false)> DomainProperties()
        Dim results() As Object = Me.Invoke("GetDomainGroupDomainMembers", New Object() {sessionId, listHandle, fromIndex, noOfDomains})
        ' The page is the sole output and sits at index 0.
        Return CType(results(0),DomainProperties())
    End Function
    
    Public Function BeginGetDomainGroupDomainMembers(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDomains As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Use EndGetDomainGroupDomainMembers with the returned IAsyncResult to obtain the page.
        Return Me.BeginInvoke("GetDomainGroupDomainMembers", New Object() {sessionId, listHandle, fromIndex, noOfDomains}, callback, asyncState)
    End Function
    
    Public Function EndGetDomainGroupDomainMembers(ByVal asyncResult As System.IAsyncResult) As DomainProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DomainProperties())
    End Function
    
    Public Overloads Sub GetDomainGroupDomainMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDomains As Long)
        ' Forwards with Nothing as the user state.
        Me.GetDomainGroupDomainMembersAsync(sessionId, listHandle, fromIndex, noOfDomains, Nothing)
    End Sub
    
    Public Overloads Sub GetDomainGroupDomainMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDomains As Long, ByVal userState As Object)
        If (Me.GetDomainGroupDomainMembersOperationCompleted Is Nothing) Then
            Me.GetDomainGroupDomainMembersOperationCompleted = AddressOf Me.OnGetDomainGroupDomainMembersOperationCompleted
        End If
        ' A distinct userState per page request lets the Completed handler match each result to
        ' its window.
        Me.InvokeAsync("GetDomainGroupDomainMembers", New Object() {sessionId, listHandle, fromIndex, noOfDomains}, Me.GetDomainGroupDomainMembersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDomainGroupDomainMembersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDomainGroupDomainMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The page reaches the handler through invokeArgs.Results.
            RaiseEvent GetDomainGroupDomainMembersCompleted(Me, New GetDomainGroupDomainMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases a domain listing. It takes the handle from OpenDomainGroupDomainMembersList and the
    ''' same sessionId, and produces no outputs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseDomainGroupDomainMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Faults are thrown from Invoke, and the empty result array is discarded.
        Me.Invoke("CloseDomainGroupDomainMembersList", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseDomainGroupDomainMembersList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Finish with EndCloseDomainGroupDomainMembersList to observe any fault.
        Return Me.BeginInvoke("CloseDomainGroupDomainMembersList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    Public Sub EndCloseDomainGroupDomainMembersList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseDomainGroupDomainMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with Nothing as the user state, so the close completion reports no caller
        ' state.
        Me.CloseDomainGroupDomainMembersListAsync(sessionId, listHandle, Nothing)
    End Sub
    
End Class
