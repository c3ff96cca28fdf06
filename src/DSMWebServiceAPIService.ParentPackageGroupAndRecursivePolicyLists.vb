' Client-side SOAP calls for three server-side list workflows: a recursive software policy list,
' the parent groups of a software package group, and the parent groups of a package procedure
' group. Each workflow follows an open, fetch, close sequence in which the Open call hands back a
' list handle and a total count through ByRef arguments, and that handle is then passed with the
' same session id to the Get and Close calls. Operations come as blocking calls, Begin/End pairs
' built on IAsyncResult, and event-based Async overloads whose completion goes through a lazily
' cached callback into a typed Completed event. All calls share the state inherited from
' SoapHttpClientProtocol, such as its Url and Credentials, so settings made on the instance affect
' each request. Option Strict Off lets the untyped results array be converted with CType without
' further declarations.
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
    Public Sub OpenSoftwarePolicyListRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePolicies As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePoliciesSpecified As Boolean)
        ' Invoke sends only the three input values, in the order the wrapped request element
        ' expects, and the ByRef outputs are never sent. It blocks until the response arrives and
        ' throws on a SOAP fault or transport failure, in which case none of the ByRef arguments
        ' below are assigned.
        Dim results() As Object = Me.Invoke("OpenSoftwarePolicyListRecursive", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired})
        ' The results array is positional: index 0 is the list handle, 1 says whether the handle
        ' element came back, 2 is the total count and 3 says whether the count came back.
        ' Reordering these lines or the parameters would silently swap values. A nil handle
        ' element leaves this Nullable without a value.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified flags carry XmlIgnore, so they never appear as XML elements and only
        ' report presence. Check OpenListHandleSpecified or OpenListHandle.HasValue before use,
        ' because the Get and Close calls take a plain Long and reading Value on an empty Nullable
        ' throws InvalidOperationException.
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePolicies = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePoliciesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwarePolicyListRecursive(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later go to
        ' EndOpenSoftwarePolicyListRecursive to get the outputs; callback runs on completion and
        ' asyncState is handed back through the IAsyncResult.
        Return Me.BeginInvoke("OpenSoftwarePolicyListRecursive", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwarePolicyListRecursive(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePolicies As System.Nullable(Of Long), ByRef totalNoOfSoftwarePoliciesSpecified As Boolean)
        ' EndInvoke waits if the call has not finished yet and rethrows any fault or transport
        ' error, so the ByRef outputs are only set on success. The asyncResult must come from
        ' BeginOpenSoftwarePolicyListRecursive on this same instance, and the results use the same
        ' positional layout as the blocking call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePolicies = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePoliciesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePolicyListRecursiveAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired)
        ' Forwards with Nothing as userState, so handlers of the Completed event see UserState as
        ' Nothing.
        Me.OpenSoftwarePolicyListRecursiveAsync(sessionId, softwarePolicyId, softwarePolicyPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePolicyListRecursiveAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created on the first event-based call and kept in its field,
        ' so later calls reuse it instead of allocating a new one each time.
        If (Me.OpenSoftwarePolicyListRecursiveOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePolicyListRecursiveOperationCompleted = AddressOf Me.OnOpenSoftwarePolicyListRecursiveOperationCompleted
        End If
        ' InvokeAsync returns at once. When the response arrives the base class calls the cached
        ' delegate with an InvokeCompletedEventArgs, and userState travels through unchanged so a
        ' handler can tell concurrent calls apart or pass it to CancelAsync.
        Me.InvokeAsync("OpenSoftwarePolicyListRecursive", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired}, Me.OpenSoftwarePolicyListRecursiveOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the untyped base-class callback to the typed
    ''' OpenSoftwarePolicyListRecursiveCompleted event.
    ''' </summary>
    Private Sub OnOpenSoftwarePolicyListRecursiveOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing while no handler is attached; then the response,
        ' including any error, is dropped without notice.
        If (Not (Me.OpenSoftwarePolicyListRecursiveCompletedEvent) Is Nothing) Then
            ' The cast relies on arg being the InvokeCompletedEventArgs that InvokeAsync supplies;
            ' any other object would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed unchanged to the typed event
            ' args, so a handler receives the four outputs together with any error.
            RaiseEvent OpenSoftwarePolicyListRecursiveCompleted(Me, New OpenSoftwarePolicyListRecursiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePoliciesRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePoliciesRecursiveReturn", IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("softwarePolicyPropertiesArray", IsNullable:=false)> SoftwarePolicyProperties()
        ' Fetches entries from a list opened by OpenSoftwarePolicyListRecursive: listHandle is the
        ' handle that call returned and noOfSoftwarePolicies is how many entries this call asks
        ' for. Both are Long value types, so they are always serialized, even when zero.
        Dim results() As Object = Me.Invoke("GetSoftwarePoliciesRecursive", New Object() {sessionId, listHandle, noOfSoftwarePolicies})
        ' results(0) is the deserialized return array. The return element is nillable, so a nil
        ' response becomes Nothing rather than an empty array; callers should allow for both.
        Return CType(results(0),SoftwarePolicyProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePoliciesRecursive(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the same fetch; pair it with EndGetSoftwarePoliciesRecursive using
        ' the returned IAsyncResult.
        Return Me.BeginInvoke("GetSoftwarePoliciesRecursive", New Object() {sessionId, listHandle, noOfSoftwarePolicies}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePoliciesRecursive(ByVal asyncResult As System.IAsyncResult) As SoftwarePolicyProperties()
        ' Rethrows any error from the request; on success results(0) is the same nillable array
        ' the blocking call returns.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePolicyProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePoliciesRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long)
        ' Forwards with Nothing as userState.
        Me.GetSoftwarePoliciesRecursiveAsync(sessionId, listHandle, noOfSoftwarePolicies, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePoliciesRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long, ByVal userState As Object)
        ' Same lazy delegate setup as the policy list open, but with its own field, so completions
        ' of different operations never share a handler.
        If (Me.GetSoftwarePoliciesRecursiveOperationCompleted Is Nothing) Then
            Me.GetSoftwarePoliciesRecursiveOperationCompleted = AddressOf Me.OnGetSoftwarePoliciesRecursiveOperationCompleted
        End If
        ' Arguments go in the same order as the blocking fetch: session, handle, count.
        Me.InvokeAsync("GetSoftwarePoliciesRecursive", New Object() {sessionId, listHandle, noOfSoftwarePolicies}, Me.GetSoftwarePoliciesRecursiveOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base-class callback into GetSoftwarePoliciesRecursiveCompleted; with no subscriber
    ''' the fetched array is discarded.
    ''' </summary>
    Private Sub OnGetSoftwarePoliciesRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePoliciesRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw Results array, from which the handler reads the
            ' fetched policies after checking Error and Cancelled.
            RaiseEvent GetSoftwarePoliciesRecursiveCompleted(Me, New GetSoftwarePoliciesRecursiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePolicyListRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The Invoke result is not read because the close returns no values; success is signalled
        ' only by the absence of an exception. The session id and handle should be the pair the
        ' list was opened with.
        Me.Invoke("CloseSoftwarePolicyListRecursive", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseSoftwarePolicyListRecursive(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking close; still requires EndCloseSoftwarePolicyListRecursive with the returned
        ' IAsyncResult to learn the outcome.
        Return Me.BeginInvoke("CloseSoftwarePolicyListRecursive", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseSoftwarePolicyListRecursive(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke is needed even without outputs, because it completes the asynchronous
        ' operation and rethrows a fault from the close request.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePolicyListRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with Nothing as userState.
        Me.CloseSoftwarePolicyListRecursiveAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePolicyListRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePolicyListRecursiveOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePolicyListRecursiveOperationCompleted = AddressOf Me.OnCloseSoftwarePolicyListRecursiveOperationCompleted
        End If
        ' Only the session id and handle are sent, the same pair the blocking close uses.
        Me.InvokeAsync("CloseSoftwarePolicyListRecursive", New Object() {sessionId, listHandle}, Me.CloseSoftwarePolicyListRecursiveOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Routes completion of the asynchronous close to CloseSoftwarePolicyListRecursiveCompleted
    ''' when a handler is attached.
    ''' </summary>
    Private Sub OnCloseSoftwarePolicyListRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePolicyListRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Close has no results, so the plain AsyncCompletedEventArgs is raised with only
            ' Error, Cancelled and UserState; handlers must check Error to know whether the close
            ' succeeded.
            RaiseEvent CloseSoftwarePolicyListRecursiveCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenParentSoftwarePackageGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfParentSoftwarePackageGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfParentSoftwarePackageGroupsSpecified As Boolean)
        ' Same three-input request shape as the policy list open, keyed by a software package
        ' group id. The outputs use the same positional layout: handle, its presence flag,
        ' parent-group total, its presence flag.
        Dim results() As Object = Me.Invoke("OpenParentSoftwarePackageGroupList", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired})
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfParentSoftwarePackageGroups = CType(results(2),System.Nullable(Of Long))
        ' As with the policy list, a False flag here means the total was absent and the Nullable
        ' has no value.
        totalNoOfParentSoftwarePackageGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenParentSoftwarePackageGroupList(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form; the outputs only become available through
        ' EndOpenParentSoftwarePackageGroupList.
        Return Me.BeginInvoke("OpenParentSoftwarePackageGroupList", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenParentSoftwarePackageGroupList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfParentSoftwarePackageGroups As System.Nullable(Of Long), ByRef totalNoOfParentSoftwarePackageGroupsSpecified As Boolean)
        ' Fills the four ByRef outputs from the positional results once the request completes, or
        ' rethrows its error before any assignment.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfParentSoftwarePackageGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfParentSoftwarePackageGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenParentSoftwarePackageGroupListAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired)
        ' Forwards with Nothing as userState.
        Me.OpenParentSoftwarePackageGroupListAsync(sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenParentSoftwarePackageGroupListAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, ByVal userState As Object)
        If (Me.OpenParentSoftwarePackageGroupListOperationCompleted Is Nothing) Then
            Me.OpenParentSoftwarePackageGroupListOperationCompleted = AddressOf Me.OnOpenParentSoftwarePackageGroupListOperationCompleted
        End If
        ' Completion reaches OnOpenParentSoftwarePackageGroupListOperationCompleted through the
        ' cached delegate set just above.
        Me.InvokeAsync("OpenParentSoftwarePackageGroupList", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired}, Me.OpenParentSoftwarePackageGroupListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the base-class callback to OpenParentSoftwarePackageGroupListCompleted; without a
    ''' subscriber the handle and count are lost, so the list cannot be closed from that result.
    ''' </summary>
    Private Sub OnOpenParentSoftwarePackageGroupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenParentSoftwarePackageGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw four-element Results array together with Error,
            ' Cancelled and UserState.
            RaiseEvent OpenParentSoftwarePackageGroupListCompleted(Me, New OpenParentSoftwarePackageGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetParentSoftwarePackageGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwarePackageGroups As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageGroupPropertiesArray", IsNullable:=false),  _
        System.Xml.Serialization.XmlArrayAttribute("GetParentSoftwarePackageGroupsReturn", IsNullable:=true)> SoftwarePackageGroupProperties()
        ' Takes the handle from OpenParentSoftwarePackageGroupList. Handles from the different
        ' Open calls are all plain Long values, so nothing on the client side stops a handle from
        ' one list being passed to another list's Get call.
        Dim results() As Object = Me.Invoke("GetParentSoftwarePackageGroups", New Object() {sessionId, listHandle, noOfParentSoftwarePackageGroups})
        ' The return element is nillable, so a nil response arrives as Nothing; the XmlArray and
        ' XmlArrayItem attributes are listed in the opposite order from the policy fetch, which
        ' has no effect on serialization.
        Return CType(results(0),SoftwarePackageGroupProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetParentSoftwarePackageGroups(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwarePackageGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the parent-group fetch; the array comes back from
        ' EndGetParentSoftwarePackageGroups.
        Return Me.BeginInvoke("GetParentSoftwarePackageGroups", New Object() {sessionId, listHandle, noOfParentSoftwarePackageGroups}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetParentSoftwarePackageGroups(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageGroupProperties()
        ' Rethrows any request error; otherwise returns results(0), which may be Nothing.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageGroupProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetParentSoftwarePackageGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwarePackageGroups As Long)
        ' Forwards with Nothing as userState.
        Me.GetParentSoftwarePackageGroupsAsync(sessionId, listHandle, noOfParentSoftwarePackageGroups, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetParentSoftwarePackageGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfParentSoftwarePackageGroups As Long, ByVal userState As Object)
        If (Me.GetParentSoftwarePackageGroupsOperationCompleted Is Nothing) Then
            Me.GetParentSoftwarePackageGroupsOperationCompleted = AddressOf Me.OnGetParentSoftwarePackageGroupsOperationCompleted
        End If
        ' Arguments match the blocking fetch: session, handle, requested count.
        Me.InvokeAsync("GetParentSoftwarePackageGroups", New Object() {sessionId, listHandle, noOfParentSoftwarePackageGroups}, Me.GetParentSoftwarePackageGroupsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetParentSoftwarePackageGroupsCompleted only when a handler is attached; otherwise
    ''' the result is discarded.
    ''' </summary>
    Private Sub OnGetParentSoftwarePackageGroupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetParentSoftwarePackageGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged to the typed event
            ' args.
            RaiseEvent GetParentSoftwarePackageGroupsCompleted(Me, New GetParentSoftwarePackageGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseParentSoftwarePackageGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Closes the parent-group list identified by listHandle; the Invoke result is ignored
        ' because the operation returns nothing.
        Me.Invoke("CloseParentSoftwarePackageGroupList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseParentSoftwarePackageGroupList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking close; EndCloseParentSoftwarePackageGroupList must follow to observe
        ' failures.
        Return Me.BeginInvoke("CloseParentSoftwarePackageGroupList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseParentSoftwarePackageGroupList(ByVal asyncResult As System.IAsyncResult)
        ' Completes the asynchronous close and rethrows any fault; there are no outputs to read.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseParentSoftwarePackageGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with Nothing as userState.
        Me.CloseParentSoftwarePackageGroupListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseParentSoftwarePackageGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseParentSoftwarePackageGroupListOperationCompleted Is Nothing) Then
            Me.CloseParentSoftwarePackageGroupListOperationCompleted = AddressOf Me.OnCloseParentSoftwarePackageGroupListOperationCompleted
        End If
        ' Completion reaches OnCloseParentSoftwarePackageGroupListOperationCompleted through the
        ' cached delegate.
        Me.InvokeAsync("CloseParentSoftwarePackageGroupList", New Object() {sessionId, listHandle}, Me.CloseParentSoftwarePackageGroupListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Routes completion of the asynchronous parent-group close to its event when a handler is
    ''' attached.
    ''' </summary>
    Private Sub OnCloseParentSoftwarePackageGroupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseParentSoftwarePackageGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the policy list close, only Error, Cancelled and UserState are reported, so
            ' Error is the only sign of a failed close.
            RaiseEvent CloseParentSoftwarePackageGroupListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenParentSoftwarePackageProcedureGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfParentSoftwarePackageGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfParentSoftwarePackageGroupsSpecified As Boolean)
        ' Opens the parent-group list of a package procedure group. It reuses the package group
        ' properties type for its third input and the same output names as the package group list;
        ' the attribute order on the last parameter differs but XmlIgnore still keeps that flag
        ' out of the XML.
        Dim results() As Object = Me.Invoke("OpenParentSoftwarePackageProcedureGroupList", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageGroupPropertiesRequired})
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfParentSoftwarePackageGroups = CType(results(2),System.Nullable(Of Long))
        ' Same positional layout as the other Open calls: handle, its flag, total, its flag.
        totalNoOfParentSoftwarePackageGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenParentSoftwarePackageProcedureGroupList(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form; the handle and total are only available through
        ' EndOpenParentSoftwarePackageProcedureGroupList.
        Return Me.BeginInvoke("OpenParentSoftwarePackageProcedureGroupList", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenParentSoftwarePackageProcedureGroupList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfParentSoftwarePackageGroups As System.Nullable(Of Long), ByRef totalNoOfParentSoftwarePackageGroupsSpecified As Boolean)
        ' Rethrows any request error before assigning outputs; on success the four ByRef values
        ' are filled in positional order.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfParentSoftwarePackageGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfParentSoftwarePackageGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenParentSoftwarePackageProcedureGroupListAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired)
        ' Forwards with Nothing as userState, so the Completed handler sees UserState as Nothing.
        Me.OpenParentSoftwarePackageProcedureGroupListAsync(sessionId, softwarePackageProcedureGroupId, softwarePackageGroupPropertiesRequired, Nothing)
    End Sub
    
End Class
