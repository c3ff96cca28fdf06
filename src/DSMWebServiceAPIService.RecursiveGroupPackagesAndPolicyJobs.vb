' Exposes remote SOAP operations of the DSMWebServiceAPIService client: the close call for a
' software job container's job list, plus open/get/close calls for a software policy's job list
' and for a software package group's recursive package list. Each operation can be called four
' ways: a blocking method built on Invoke, a Begin/End pair built on BeginInvoke and EndInvoke,
' and two Async overloads built on InvokeAsync. The Async overloads route completion through a
' private On...OperationCompleted handler, which raises a public Completed event. That handler is
' stored once in a per-operation delegate field shared by every later Async call. The Open calls
' return a nullable list handle and a total count; the Get and Close calls take a session id and a
' plain Long listHandle.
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
    Public Sub EndCloseSoftwareJobContainerSoftwareJobList(ByVal asyncResult As System.IAsyncResult)
        ' Returns nothing, but EndInvoke still has to be called: it waits for the request begun by
        ' the matching Begin call and rethrows any transport error or SOAP fault raised during
        ' that call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwareJobContainerSoftwareJobListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with a Nothing user state, so handlers of the completed event see UserState as
        ' Nothing and cannot tell overlapping calls apart by it.
        Me.CloseSoftwareJobContainerSoftwareJobListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwareJobContainerSoftwareJobListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in the field, so later calls
        ' reuse the same delegate instead of allocating a new one each time.
        If (Me.CloseSoftwareJobContainerSoftwareJobListOperationCompleted Is Nothing) Then
            Me.CloseSoftwareJobContainerSoftwareJobListOperationCompleted = AddressOf Me.OnCloseSoftwareJobContainerSoftwareJobListOperationCompleted
        End If
        ' InvokeAsync returns at once, and the callback runs when the request finishes. The
        ' framework raises that callback through the synchronization context captured at the call,
        ' so a UI thread gets the event back on itself.
        Me.InvokeAsync("CloseSoftwareJobContainerSoftwareJobList", New Object() {sessionId, listHandle}, Me.CloseSoftwareJobContainerSoftwareJobListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwareJobContainerSoftwareJobListOperationCompleted(ByVal arg As Object)
        ' The backing field of the event is Nothing while no handler is attached, so with no
        ' listeners the result is dropped without building event arguments.
        If (Not (Me.CloseSoftwareJobContainerSoftwareJobListCompletedEvent) Is Nothing) Then
            ' The framework always passes InvokeCompletedEventArgs to this callback, so the cast
            ' cannot fail for callbacks scheduled by InvokeAsync above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A close has no results, so the plain AsyncCompletedEventArgs carries only the error,
            ' the cancelled flag and the caller's user state; handlers must check Error before
            ' assuming the close succeeded.
            RaiseEvent CloseSoftwareJobContainerSoftwareJobListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePolicySoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobs As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobsSpecified As Boolean)
        ' Invoke serializes the three inputs in this order as child elements of the wrapped
        ' request and blocks until the response arrives. It returns the response's output values
        ' in declared order: handle, its Specified flag, total, its Specified flag. A SOAP fault
        ' is raised here as an exception, and the ByRef outputs are then left untouched.
        Dim results() As Object = Me.Invoke("OpenSoftwarePolicySoftwareJobList", New Object() {sessionId, softwarePolicyId, softwareJobPropertiesRequired})
        ' A missing or nil handle element becomes a Nullable without a value rather than zero.
        ' Under Option Strict Off, CType unboxes the Object directly.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified flag is not an XML element: the serializer sets it to show whether the
        ' handle element appeared. For example, a response with handle 7 and total 42 would fill
        ' results as {7, True, 42, True}, while a response omitting both would give {Nothing,
        ' False, Nothing, False}.
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwarePolicySoftwareJobList(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The asyncState object is handed back on the IAsyncResult and to the callback; it is not
        ' sent to the server.
        Return Me.BeginInvoke("OpenSoftwarePolicySoftwareJobList", New Object() {sessionId, softwarePolicyId, softwareJobPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwarePolicySoftwareJobList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwareJobs As System.Nullable(Of Long), ByRef totalNoOfSoftwareJobsSpecified As Boolean)
        ' EndInvoke blocks if the call is still running and rethrows any failure, so the output
        ' parameters are assigned only when the call succeeded.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacked with the same index layout as the blocking method, so the two paths give
        ' identical results for the same response.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePolicySoftwareJobListAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired)
        ' Passing Nothing as user state means overlapping calls of this operation cannot be told
        ' apart in the completed event.
        Me.OpenSoftwarePolicySoftwareJobListAsync(sessionId, softwarePolicyId, softwareJobPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePolicySoftwareJobListAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal userState As Object)
        ' The delegate is assigned lazily and only once per client instance; every later Async
        ' call for this operation shares it.
        If (Me.OpenSoftwarePolicySoftwareJobListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePolicySoftwareJobListOperationCompleted = AddressOf Me.OnOpenSoftwarePolicySoftwareJobListOperationCompleted
        End If
        ' The three inputs go in the same order as in the blocking call, and the outputs arrive in
        ' the completed event's arguments rather than in ByRef parameters.
        Me.InvokeAsync("OpenSoftwarePolicySoftwareJobList", New Object() {sessionId, softwarePolicyId, softwareJobPropertiesRequired}, Me.OpenSoftwarePolicySoftwareJobListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwarePolicySoftwareJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwarePolicySoftwareJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is wrapped whole. The event-args class reads handle, flag,
            ' total and flag from it by the same positions used above, and reading them after a
            ' failure or cancellation raises an exception.
            RaiseEvent OpenSoftwarePolicySoftwareJobListCompleted(Me, New OpenSoftwarePolicySoftwareJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePolicySoftwareJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePolicySoftwareJobsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobPropertiesArray", IsNullable:=false)> SoftwareJobProperties()
        ' noOfSoftwareJobs is sent as a plain Long with no client-side check, so zero or negative
        ' values reach the server unchanged.
        Dim results() As Object = Me.Invoke("GetSoftwarePolicySoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobs})
        ' The return array may be Nothing, because the wrapper element is nullable, so callers
        ' must test for Nothing as well as for an empty array. Items inside the array are declared
        ' not nullable, so a present array holds no nil entries.
        Return CType(results(0),SoftwareJobProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePolicySoftwareJobs(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The listHandle is a plain Long, so a caller holding the nullable handle from the Open
        ' call must unwrap it, after checking its Specified flag, before starting this request.
        Return Me.BeginInvoke("GetSoftwarePolicySoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePolicySoftwareJobs(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties()
        ' Rethrows a fault or transport error from the begun request before the cast, so the cast
        ' below runs only on a successful response.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwareJobProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicySoftwareJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long)
        ' Convenience overload that forwards with a Nothing user state.
        Me.GetSoftwarePolicySoftwareJobsAsync(sessionId, listHandle, noOfSoftwareJobs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePolicySoftwareJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal userState As Object)
        ' Same lazy, once-only delegate setup as the other Async operations, kept in a field
        ' specific to this operation.
        If (Me.GetSoftwarePolicySoftwareJobsOperationCompleted Is Nothing) Then
            Me.GetSoftwarePolicySoftwareJobsOperationCompleted = AddressOf Me.OnGetSoftwarePolicySoftwareJobsOperationCompleted
        End If
        ' Runs without blocking, and the fetched items are delivered through the
        ' GetSoftwarePolicySoftwareJobsCompleted event.
        Me.InvokeAsync("GetSoftwarePolicySoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobs}, Me.GetSoftwarePolicySoftwareJobsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePolicySoftwareJobsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePolicySoftwareJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results go to an event-args class that reads the job array from them. Handlers
            ' should check Error and Cancelled first, since reading the result after a failure
            ' raises an exception.
            RaiseEvent GetSoftwarePolicySoftwareJobsCompleted(Me, New GetSoftwarePolicySoftwareJobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePolicySoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The empty response is discarded, so success shows only as the absence of an exception.
        ' Faults, such as an unknown handle, arrive as exceptions from Invoke.
        Me.Invoke("CloseSoftwarePolicySoftwareJobList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseSoftwarePolicySoftwareJobList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the close without blocking; the matching End method must still be called to
        ' observe any failure.
        Return Me.BeginInvoke("CloseSoftwarePolicySoftwareJobList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseSoftwarePolicySoftwareJobList(ByVal asyncResult As System.IAsyncResult)
        ' Called only for its side effect of waiting and rethrowing; the result array from
        ' EndInvoke is not needed for a close.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePolicySoftwareJobListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with a Nothing user state, so completion handlers see UserState as Nothing.
        Me.CloseSoftwarePolicySoftwareJobListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePolicySoftwareJobListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Lazily stores the completion delegate once per client, as the other Async operations do.
        If (Me.CloseSoftwarePolicySoftwareJobListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePolicySoftwareJobListOperationCompleted = AddressOf Me.OnCloseSoftwarePolicySoftwareJobListOperationCompleted
        End If
        ' The handle is sent as given. If the close fails, the failure appears only as the Error
        ' property of the completed event, never as an exception on this thread.
        Me.InvokeAsync("CloseSoftwarePolicySoftwareJobList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePolicySoftwareJobListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwarePolicySoftwareJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePolicySoftwareJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result array is passed on, because a close returns no values, so
            ' AsyncCompletedEventArgs is enough.
            RaiseEvent CloseSoftwarePolicySoftwareJobListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePackageGroupSoftwarePackageListRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackages As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackagesSpecified As Boolean)
        ' Same request shape as the policy job open, but for a package group: three inputs in
        ' order, and the four outputs handle, flag, total and flag are returned in that order.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageGroupSoftwarePackageListRecursive", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired})
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackages = CType(results(2),System.Nullable(Of Long))
        ' Whether totalNoOfSoftwarePackages is usable depends on this flag and on whether the
        ' Nullable has a value; an absent element leaves the flag False and the total without a
        ' value.
        totalNoOfSoftwarePackagesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwarePackageGroupSoftwarePackageListRecursive(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the package list open; outputs are unpacked only by the End method below.
        Return Me.BeginInvoke("OpenSoftwarePackageGroupSoftwarePackageListRecursive", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwarePackageGroupSoftwarePackageListRecursive(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackages As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackagesSpecified As Boolean)
        ' Rethrows any failure from the begun call before the ByRef outputs are assigned, so on
        ' failure they keep the values the caller passed in.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackages = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackagesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePackageGroupSoftwarePackageListRecursiveAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired)
        ' Forwards with a Nothing user state to the full overload.
        Me.OpenSoftwarePackageGroupSoftwarePackageListRecursiveAsync(sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwarePackageGroupSoftwarePackageListRecursiveAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackagePropertiesRequired As SoftwarePackagePropertiesRequired, ByVal userState As Object)
        ' The delegate for this operation is created once and kept, so repeated Async calls do not
        ' create a new handler each time.
        If (Me.OpenSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted = AddressOf Me.OnOpenSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted
        End If
        ' Results arrive later through
        ' OpenSoftwarePackageGroupSoftwarePackageListRecursiveCompleted, whose event-args class
        ' reads the same four positions as the blocking method.
        Me.InvokeAsync("OpenSoftwarePackageGroupSoftwarePackageListRecursive", New Object() {sessionId, softwarePackageGroupId, softwarePackagePropertiesRequired}, Me.OpenSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwarePackageGroupSoftwarePackageListRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four raw results go into the event-args object together with the error, the
            ' cancelled flag and the user state; on failure the results array is not meant to be
            ' read.
            RaiseEvent OpenSoftwarePackageGroupSoftwarePackageListRecursiveCompleted(Me, New OpenSoftwarePackageGroupSoftwarePackageListRecursiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageGroupSoftwarePackagesRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageGroupSoftwarePackagesRecursiveReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackagePropertiesArray", IsNullable:=false)> SoftwarePackageProperties()
        ' The requested count is sent unchecked, and the element name of the returned array,
        ' together with its item name, must match the response exactly or deserialization leaves
        ' the array empty or fails.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageGroupSoftwarePackagesRecursive", New Object() {sessionId, listHandle, noOfSoftwarePackages})
        Return CType(results(0),SoftwarePackageProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageGroupSoftwarePackagesRecursive(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the fetch using the Long handle; the caller unwraps the nullable handle from the
        ' Open call first.
        Return Me.BeginInvoke("GetSoftwarePackageGroupSoftwarePackagesRecursive", New Object() {sessionId, listHandle, noOfSoftwarePackages}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageGroupSoftwarePackagesRecursive(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' May return Nothing when the response carries a nil array element, so callers must handle
        ' Nothing separately from a zero-length array.
        Return CType(results(0),SoftwarePackageProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageGroupSoftwarePackagesRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long)
        ' Forwards with a Nothing user state.
        Me.GetSoftwarePackageGroupSoftwarePackagesRecursiveAsync(sessionId, listHandle, noOfSoftwarePackages, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageGroupSoftwarePackagesRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal userState As Object)
        ' Assigned lazily on the first Async call and shared by every later one on this client.
        If (Me.GetSoftwarePackageGroupSoftwarePackagesRecursiveOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageGroupSoftwarePackagesRecursiveOperationCompleted = AddressOf Me.OnGetSoftwarePackageGroupSoftwarePackagesRecursiveOperationCompleted
        End If
        ' Fetched packages are delivered only through the
        ' GetSoftwarePackageGroupSoftwarePackagesRecursiveCompleted event.
        Me.InvokeAsync("GetSoftwarePackageGroupSoftwarePackagesRecursive", New Object() {sessionId, listHandle, noOfSoftwarePackages}, Me.GetSoftwarePackageGroupSoftwarePackagesRecursiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageGroupSoftwarePackagesRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageGroupSoftwarePackagesRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw results are wrapped whole; the event-args class exposes the package array,
            ' and reading it after a failure or cancellation raises an exception.
            RaiseEvent GetSoftwarePackageGroupSoftwarePackagesRecursiveCompleted(Me, New GetSoftwarePackageGroupSoftwarePackagesRecursiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageGroupSoftwarePackageListRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' As with the other close calls, nothing is returned, and a server-side failure is raised
        ' from Invoke as an exception.
        Me.Invoke("CloseSoftwarePackageGroupSoftwarePackageListRecursive", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseSoftwarePackageGroupSoftwarePackageListRecursive(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The End method below must be called to observe a failure of this close.
        Return Me.BeginInvoke("CloseSoftwarePackageGroupSoftwarePackageListRecursive", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseSoftwarePackageGroupSoftwarePackageListRecursive(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the close begun by the Begin method and rethrows any failure it hit.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePackageGroupSoftwarePackageListRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with a Nothing user state to the full overload.
        Me.CloseSoftwarePackageGroupSoftwarePackageListRecursiveAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwarePackageGroupSoftwarePackageListRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Lazily creates this operation's completion delegate once, as the other Async operations
        ' do.
        If (Me.CloseSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted = AddressOf Me.OnCloseSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted
        End If
        ' Sends the close without blocking; success or failure shows only in the completed event
        ' raised afterwards.
        Me.InvokeAsync("CloseSoftwarePackageGroupSoftwarePackageListRecursive", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePackageGroupSoftwarePackageListRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with plain AsyncCompletedEventArgs, since the close yields no values;
            ' handlers learn of failure only through its Error property.
            RaiseEvent CloseSoftwarePackageGroupSoftwarePackageListRecursiveCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
