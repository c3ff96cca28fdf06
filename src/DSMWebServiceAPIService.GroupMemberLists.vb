' Wraps one server's SOAP operations for working through a container's members as a paged list: an
' Open call returns a list handle and a total count, Get calls pull batches of property records
' through that handle, and a Close call releases it. Each operation is offered in three ways: a
' blocking call through Invoke, a Begin/End pair built on IAsyncResult, and an event-based Async
' overload that raises a Completed event. The event-based path relies on a per-operation callback
' delegate kept on the instance and created on first use. The same sessionId is passed to every
' step, and the handle from Open feeds both the Get and the Close calls.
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
    ''' Starts a batch fetch without blocking, and the result arrives through the
    ''' GetSoftwarePackageGroupSoftwarePackagesCompleted event. A non-null userState identifies this
    ''' call in the event and in CancelAsync, so it must differ from the state of any call still
    ''' outstanding, or InvokeAsync rejects it.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageGroupSoftwarePackagesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackages As Long, ByVal userState As Object)
        ' The completion delegate is built once and reused by later calls, so repeated Async calls
        ' do not allocate a new delegate. Without it InvokeAsync would have no callback and the
        ' Completed event would never fire.
        If (Me.GetSoftwarePackageGroupSoftwarePackagesOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageGroupSoftwarePackagesOperationCompleted = AddressOf Me.OnGetSoftwarePackageGroupSoftwarePackagesOperationCompleted
        End If
        ' The order of the argument array must match the order of the operation's message parts
        ' (session, handle, batch size), because the serializer maps them by position.
        Me.InvokeAsync("GetSoftwarePackageGroupSoftwarePackages", New Object() {sessionId, listHandle, noOfSoftwarePackages}, Me.GetSoftwarePackageGroupSoftwarePackagesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync calls this when the request finishes, posting through the synchronization
    ''' context captured at call time, so handlers of a UI caller run on that caller's thread. It
    ''' only converts the framework's completion data into the operation's own event arguments.
    ''' </summary>
    Private Sub OnGetSoftwarePackageGroupSoftwarePackagesOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, nothing is raised and the outcome, including any error, is
        ' dropped silently.
        If (Not (Me.GetSoftwarePackageGroupSoftwarePackagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, Error, Cancelled flag and caller state are passed on
            ' unchanged. Handlers should check Error and Cancelled before reading results.
            RaiseEvent GetSoftwarePackageGroupSoftwarePackagesCompleted(Me, New GetSoftwarePackageGroupSoftwarePackagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute sends the message as document/literal with a wrapper element named after the
    ''' method in the given namespace, and uses an empty SOAPAction. Changing the namespace or the
    ''' parameter style would produce elements the server does not match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageGroupSoftwarePackageList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Close returns no values, so the Invoke result is ignored. A server fault surfaces here
        ' as an exception rather than as a return value.
        Me.Invoke("CloseSoftwarePackageGroupSoftwarePackageList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Returns as soon as the request is sent. The IAsyncResult must later be passed to
    ''' EndCloseSoftwarePackageGroupSoftwarePackageList, which completes the call.
    ''' </summary>
    Public Function BeginCloseSoftwarePackageGroupSoftwarePackageList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwarePackageGroupSoftwarePackageList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke blocks until the reply arrives, and it rethrows any fault or transport error that
    ''' occurred during the Begin call.
    ''' </summary>
    Public Sub EndCloseSoftwarePackageGroupSoftwarePackageList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as the state, so the Completed event cannot tell this call apart from others
    ''' started the same way.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePackageGroupSoftwarePackageListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwarePackageGroupSoftwarePackageListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageGroupSoftwarePackageListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePackageGroupSoftwarePackageListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageGroupSoftwarePackageListOperationCompleted = AddressOf Me.OnCloseSoftwarePackageGroupSoftwarePackageListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwarePackageGroupSoftwarePackageList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageGroupSoftwarePackageListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' A close reply carries no data, so the plain AsyncCompletedEventArgs type is enough here,
    ''' unlike the typed arguments used by the Open and Get handlers.
    ''' </summary>
    Private Sub OnCloseSoftwarePackageGroupSoftwarePackageListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePackageGroupSoftwarePackageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CloseSoftwarePackageGroupSoftwarePackageListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a procedure list for one group. The server replies with four values: a list handle, a
    ''' flag saying whether the handle was present, the total procedure count, and a flag saying
    ''' whether the count was present. The requested-properties argument decides which fields the
    ''' later Get batches fill in.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageProcedures As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageProceduresSpecified As Boolean)
        ' Invoke returns the reply parts in declaration order, so results(0) through results(3)
        ' line up with the four ByRef outputs.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureList", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedurePropertiesRequired})
        ' Both values are nullable because the elements allow nil. A nil handle comes back as
        ' Nothing, and CType of Nothing to Nullable(Of Long) keeps it Nothing instead of failing.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified flags report whether each element was present in the reply, so callers
        ' should check OpenListHandleSpecified before trusting OpenListHandle.
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageProcedures = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageProceduresSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Only the three inputs are sent, and the four outputs are read later by the matching End
    ''' call.
    ''' </summary>
    Public Function BeginOpenSoftwarePackageProcedureGroupSoftwarePackageProcedureList(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureList", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedurePropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks the reply exactly as the synchronous Open does. The same index-to-output mapping
    ''' must be kept if either one changes.
    ''' </summary>
    Public Sub EndOpenSoftwarePackageProcedureGroupSoftwarePackageProcedureList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackageProcedures As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackageProceduresSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageProcedures = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageProceduresSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Overloads Sub OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired)
        Me.OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListAsync(sessionId, softwarePackageProcedureGroupId, softwarePackageProcedurePropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Open results reach handlers through
    ''' OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEventArgs, which
    ''' receives the same four-element Results array that the synchronous call unpacks.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, ByVal userState As Object)
        If (Me.OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted = AddressOf Me.OnOpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted
        End If
        Me.InvokeAsync("OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureList", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedurePropertiesRequired}, Me.OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This follows the same relay pattern as the other handlers. The typed arguments receive the
    ''' unpacked Results so that handlers can read the handle and the count.
    ''' </summary>
    Private Sub OnOpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompleted(Me, New OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches the next batch from an open procedure list. listHandle must be a value returned by
    ''' the Open call on the same session, and noOfSoftwarePackageProcedures is the largest number
    ''' of records wanted. Because the return array is nillable, the result can be Nothing as well
    ''' as empty, so callers should test both before indexing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureGroupSoftwarePackageProcedures(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageProcedureGroupSoftwarePackageProceduresReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false)> SoftwarePackageProcedureProperties()
        ' The whole array is the single reply part, so it sits at results(0).
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures})
        ' The cast works because the serializer has already built the typed array from the
        ' arrayItem elements. A nil reply casts to Nothing.
        Return CType(results(0),SoftwarePackageProcedureProperties())
    End Function
    
    ''' <summary>
    ''' The asynchronous batch fetch sends the same three arguments, and the array is returned later
    ''' by EndGetSoftwarePackageProcedureGroupSoftwarePackageProcedures.
    ''' </summary>
    Public Function BeginGetSoftwarePackageProcedureGroupSoftwarePackageProcedures(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the reply arrives, then unpacks it the same way as the synchronous Get,
    ''' rethrowing any fault first.
    ''' </summary>
    Public Function EndGetSoftwarePackageProcedureGroupSoftwarePackageProcedures(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureProperties())
    End Function
    
    Public Overloads Sub GetSoftwarePackageProcedureGroupSoftwarePackageProceduresAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long)
        Me.GetSoftwarePackageProcedureGroupSoftwarePackageProceduresAsync(sessionId, listHandle, noOfSoftwarePackageProcedures, Nothing)
    End Sub
    
    ''' <summary>
    ''' The batch array is not returned here. Handlers read it from
    ''' GetSoftwarePackageProcedureGroupSoftwarePackageProceduresCompletedEventArgs once the call
    ''' completes.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageProcedureGroupSoftwarePackageProceduresAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal userState As Object)
        If (Me.GetSoftwarePackageProcedureGroupSoftwarePackageProceduresOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureGroupSoftwarePackageProceduresOperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureGroupSoftwarePackageProceduresOperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, Me.GetSoftwarePackageProcedureGroupSoftwarePackageProceduresOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after an event-based batch fetch finishes and passes the full Results array to the
    ''' typed arguments.
    ''' </summary>
    Private Sub OnGetSoftwarePackageProcedureGroupSoftwarePackageProceduresOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageProcedureGroupSoftwarePackageProceduresCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageProcedureGroupSoftwarePackageProceduresCompleted(Me, New GetSoftwarePackageProcedureGroupSoftwarePackageProceduresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases the procedure list handle on the server. Closing the list should follow the last
    ''' Get for that handle.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' As with the other close calls, a server fault appears as an exception, and nothing is
        ' read from the reply.
        Me.Invoke("CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' The handle is sent without waiting, and
    ''' EndCloseSoftwarePackageProcedureGroupSoftwarePackageProcedureList must be called with the
    ''' returned IAsyncResult to observe failures.
    ''' </summary>
    Public Function BeginCloseSoftwarePackageProcedureGroupSoftwarePackageProcedureList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' This End call exists to wait for completion and surface errors, since there are no values to
    ''' unpack.
    ''' </summary>
    Public Sub EndCloseSoftwarePackageProcedureGroupSoftwarePackageProcedureList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' This follows the same lazy-delegate and unique-state rules as the other Async overloads.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted = AddressOf Me.OnCloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' With no reply data, only the error, cancellation flag and caller state are passed on, using
    ''' plain AsyncCompletedEventArgs.
    ''' </summary>
    Private Sub OnCloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a job list for one container, following the same four-output pattern as the procedure
    ''' list: a handle and a total job count, each paired with a presence flag. For example, a reply
    ''' holding a handle of 5 and a count of 12 sets OpenListHandle to 5 and totalNoOfSoftwareJobs
    ''' to 12, with both flags True.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwareJobContainerSoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobs As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobsSpecified As Boolean)
        ' Results are indexed by position, so reordering the outputs in the signature would assign
        ' the handle and the count to the wrong variables.
        Dim results() As Object = Me.Invoke("OpenSoftwareJobContainerSoftwareJobList", New Object() {sessionId, softwareJobContainerId, softwareJobPropertiesRequired})
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobs = CType(results(2),System.Nullable(Of Long))
        ' A False value here means the reply left out the count, so totalNoOfSoftwareJobs should
        ' not be used to size a loop.
        totalNoOfSoftwareJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Function BeginOpenSoftwareJobContainerSoftwareJobList(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwareJobContainerSoftwareJobList", New Object() {sessionId, softwareJobContainerId, softwareJobPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The unpacking mirrors the synchronous Open and must stay in the same index order.
    ''' </summary>
    Public Sub EndOpenSoftwareJobContainerSoftwareJobList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwareJobs As System.Nullable(Of Long), ByRef totalNoOfSoftwareJobsSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Overloads Sub OpenSoftwareJobContainerSoftwareJobListAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired)
        Me.OpenSoftwareJobContainerSoftwareJobListAsync(sessionId, softwareJobContainerId, softwareJobPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Job-list open results are delivered through
    ''' OpenSoftwareJobContainerSoftwareJobListCompletedEventArgs with the raw four-part Results
    ''' array.
    ''' </summary>
    Public Overloads Sub OpenSoftwareJobContainerSoftwareJobListAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal userState As Object)
        If (Me.OpenSoftwareJobContainerSoftwareJobListOperationCompleted Is Nothing) Then
            Me.OpenSoftwareJobContainerSoftwareJobListOperationCompleted = AddressOf Me.OnOpenSoftwareJobContainerSoftwareJobListOperationCompleted
        End If
        Me.InvokeAsync("OpenSoftwareJobContainerSoftwareJobList", New Object() {sessionId, softwareJobContainerId, softwareJobPropertiesRequired}, Me.OpenSoftwareJobContainerSoftwareJobListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised only when a handler is attached. The cast succeeds because InvokeAsync always passes
    ''' InvokeCompletedEventArgs to this callback.
    ''' </summary>
    Private Sub OnOpenSoftwareJobContainerSoftwareJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwareJobContainerSoftwareJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenSoftwareJobContainerSoftwareJobListCompleted(Me, New OpenSoftwareJobContainerSoftwareJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads up to noOfSoftwareJobs job records from an open job list. Repeated calls with the same
    ''' handle are how a caller walks the list, and the total from Open tells when enough records
    ''' have been read. A nil reply yields Nothing rather than an empty array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainerSoftwareJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwareJobContainerSoftwareJobsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobPropertiesArray", IsNullable:=false)> SoftwareJobProperties()
        ' This is a single-part reply, and the array is built by the serializer from the
        ' softwareJobPropertiesArray items.
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainerSoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobs})
        Return CType(results(0),SoftwareJobProperties())
    End Function
    
    ''' <summary>
    ''' The asynchronous form returns at once, and EndGetSoftwareJobContainerSoftwareJobs later
    ''' produces the array or rethrows the error.
    ''' </summary>
    Public Function BeginGetSoftwareJobContainerSoftwareJobs(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwareJobContainerSoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobs}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The cast is identical to the synchronous Get, so a nil reply likewise gives Nothing.
    ''' </summary>
    Public Function EndGetSoftwareJobContainerSoftwareJobs(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwareJobProperties())
    End Function
    
    Public Overloads Sub GetSoftwareJobContainerSoftwareJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long)
        Me.GetSoftwareJobContainerSoftwareJobsAsync(sessionId, listHandle, noOfSoftwareJobs, Nothing)
    End Sub
    
    ''' <summary>
    ''' The job batch reaches handlers through GetSoftwareJobContainerSoftwareJobsCompletedEventArgs
    ''' when the request completes.
    ''' </summary>
    Public Overloads Sub GetSoftwareJobContainerSoftwareJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal userState As Object)
        If (Me.GetSoftwareJobContainerSoftwareJobsOperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainerSoftwareJobsOperationCompleted = AddressOf Me.OnGetSoftwareJobContainerSoftwareJobsOperationCompleted
        End If
        Me.InvokeAsync("GetSoftwareJobContainerSoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobs}, Me.GetSoftwareJobContainerSoftwareJobsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This relays the finished batch fetch to subscribers. Errors travel inside the event
    ''' arguments rather than being thrown here.
    ''' </summary>
    Private Sub OnGetSoftwareJobContainerSoftwareJobsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobContainerSoftwareJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwareJobContainerSoftwareJobsCompleted(Me, New GetSoftwareJobContainerSoftwareJobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Frees the job list handle on the server once all the batches needed have been read.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwareJobContainerSoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The reply carries nothing to return, and a server fault is thrown as an exception from
        ' Invoke.
        Me.Invoke("CloseSoftwareJobContainerSoftwareJobList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Starts the close without blocking. The IAsyncResult it returns is what a later
    ''' EndInvoke-based call needs in order to finish the request and surface any error.
    ''' </summary>
    Public Function BeginCloseSoftwareJobContainerSoftwareJobList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwareJobContainerSoftwareJobList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
End Class
