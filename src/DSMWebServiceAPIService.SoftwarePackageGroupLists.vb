' Exposes blocking and asynchronous SOAP client calls for paged lists of software package groups,
' package procedure groups and job containers, plus an event-based software policy lookup.
' Operations come in up to three call styles that send the same argument array under the same
' operation name: a blocking call through Invoke, a Begin/End pair over BeginInvoke and EndInvoke,
' and an Async overload pair over InvokeAsync that reports back through a Completed event. The
' list calls follow one sequence: an Open call returns a list handle and a total count, Get calls
' take that handle plus a requested count and return arrays of properties records, and a Close
' call takes the handle. Because the handle from Open is the input to Get and Close, Open must
' succeed first. The Async overloads share per-operation completion delegates stored on the
' instance and created lazily on first use.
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
    ''' Passes Nothing as userState, so the Completed handler sees Nothing in UserState and cannot
    ''' tell this request apart from other concurrent FindSoftwarePolicy requests by state.
    ''' </summary>
    Public Overloads Sub FindSoftwarePolicyAsync(ByVal sessionId As String, ByVal parentSoftwarePolicyId As String, ByVal parentSoftwarePolicyScope As SoftwarePolicyScope, ByVal softwarePolicyName As String)
        Me.FindSoftwarePolicyAsync(sessionId, parentSoftwarePolicyId, parentSoftwarePolicyScope, softwarePolicyName, Nothing)
    End Sub
    
    Public Overloads Sub FindSoftwarePolicyAsync(ByVal sessionId As String, ByVal parentSoftwarePolicyId As String, ByVal parentSoftwarePolicyScope As SoftwarePolicyScope, ByVal softwarePolicyName As String, ByVal userState As Object)
        ' The completion delegate is built on the first call and reused afterwards, so later
        ' requests do not allocate a new SendOrPostCallback.
        If (Me.FindSoftwarePolicyOperationCompleted Is Nothing) Then
            Me.FindSoftwarePolicyOperationCompleted = AddressOf Me.OnFindSoftwarePolicyOperationCompleted
        End If
        ' Arguments are packed positionally in the SOAP method's parameter order; reordering the
        ' array would send values under the wrong element names. The call returns at once, and the
        ' completion delegate is posted to the synchronization context captured when the request
        ' started.
        Me.InvokeAsync("FindSoftwarePolicy", New Object() {sessionId, parentSoftwarePolicyId, parentSoftwarePolicyScope, softwarePolicyName}, Me.FindSoftwarePolicyOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindSoftwarePolicyOperationCompleted(ByVal arg As Object)
        ' The hidden backing delegate that VB creates for the event is checked so that event args
        ' are built only when a handler is attached; with no handler, the result and any Error are
        ' discarded silently.
        If (Not (Me.FindSoftwarePolicyCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands back an InvokeCompletedEventArgs carrying the response array, any
            ' exception, the cancelled flag and the caller's userState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FindSoftwarePolicyCompleted(Me, New FindSoftwarePolicyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped binding: the three inputs become child elements of one wrapper
    ''' element named after the operation in the given namespace, and the response wrapper is read
    ''' the same way.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePackageGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageGroupsSpecified As Boolean)
        ' Invoke blocks until the response arrives and throws on a SOAP fault or transport error,
        ' so on failure the ByRef outputs keep whatever the caller passed in. With no return value
        ' and four ByRef parameters, the result array holds the four outputs in parameter order.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageGroupList", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired})
        ' Array positions map one to one onto the ByRef parameters: a response of {42, True, 250,
        ' True} sets OpenListHandle to 42 and totalNoOfSoftwarePackageGroups to 250, with both
        ' flags True. A missing element leaves the slot as Nothing, which converts to a Nullable
        ' without a value rather than to zero.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Converting Nothing to Boolean yields False, so an absent flag reads as not specified.
        ' Callers should test this flag or HasValue before passing the handle to
        ' GetSoftwarePackageGroups or CloseSoftwarePackageGroupList.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total is converted the same way as the handle; a value of 0 and an absent value stay
        ' distinguishable through HasValue.
        totalNoOfSoftwarePackageGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking. The returned IAsyncResult must be passed to
    ''' EndOpenSoftwarePackageGroupList to obtain the outputs and to see any exception the call
    ''' raised.
    ''' </summary>
    Public Function BeginOpenSoftwarePackageGroupList(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePackageGroupList", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Sub EndOpenSoftwarePackageGroupList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackageGroups As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackageGroupsSpecified As Boolean)
        ' EndInvoke waits if the request is still running and rethrows its failure. The array has
        ' the same four-slot layout as the blocking path, so both unpack it identically.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Sends Nothing as userState, so the completed handler cannot tie the result to a specific
    ''' request by state.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePackageGroupListAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired)
        Me.OpenSoftwarePackageGroupListAsync(sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenSoftwarePackageGroupListAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, ByVal userState As Object)
        ' The same lazy, reused delegate pattern as the other Async methods; the field is specific
        ' to this operation, so completions never cross between operations.
        If (Me.OpenSoftwarePackageGroupListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageGroupListOperationCompleted = AddressOf Me.OnOpenSoftwarePackageGroupListOperationCompleted
        End If
        ' The three inputs are packed in the same order as the blocking and Begin calls; the four
        ' outputs reach the handler through the typed event args built from Results.
        Me.InvokeAsync("OpenSoftwarePackageGroupList", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired}, Me.OpenSoftwarePackageGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwarePackageGroupListOperationCompleted(ByVal arg As Object)
        ' Skips building event args when no handler is attached, so an unobserved failure is
        ' dropped here.
        If (Not (Me.OpenSoftwarePackageGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenSoftwarePackageGroupListCompleted(Me, New OpenSoftwarePackageGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The response array is wrapped in a GetSoftwarePackageGroupsReturn element whose items are
    ''' named softwarePackageGroupPropertiesArray. The wrapper is nullable, so a nil response yields
    ''' Nothing rather than an empty array, and callers must check for Nothing before iterating.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageGroups As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageGroupPropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageGroupsReturn", IsNullable:=true)> SoftwarePackageGroupProperties()
        ' listHandle and the count are plain Long values, so they are serialized even when zero;
        ' the caller unwraps the Nullable handle from OpenSoftwarePackageGroupList before passing
        ' it here.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageGroups", New Object() {sessionId, listHandle, noOfSoftwarePackageGroups})
        ' With no ByRef outputs, the deserialized array is the only slot, at index 0.
        Return CType(results(0),SoftwarePackageGroupProperties())
    End Function
    
    Public Function BeginGetSoftwarePackageGroups(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as the blocking call; pair with EndGetSoftwarePackageGroups using
        ' the returned IAsyncResult.
        Return Me.BeginInvoke("GetSoftwarePackageGroups", New Object() {sessionId, listHandle, noOfSoftwarePackageGroups}, callback, asyncState)
    End Function
    
    Public Function EndGetSoftwarePackageGroups(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageGroupProperties()
        ' EndInvoke rethrows any failure of the request, and index 0 holds the same
        ' possibly-Nothing array as the blocking path.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageGroupProperties())
    End Function
    
    Public Overloads Sub GetSoftwarePackageGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageGroups As Long)
        ' Forwards with a Nothing userState, so the handler cannot match the result to a specific
        ' request by state.
        Me.GetSoftwarePackageGroupsAsync(sessionId, listHandle, noOfSoftwarePackageGroups, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageGroups As Long, ByVal userState As Object)
        ' The completion delegate is created once and kept for later requests for this operation.
        If (Me.GetSoftwarePackageGroupsOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageGroupsOperationCompleted = AddressOf Me.OnGetSoftwarePackageGroupsOperationCompleted
        End If
        ' Several page requests can be in flight at once; passing a distinct userState per request
        ' lets the Completed handler tell which page arrived.
        Me.InvokeAsync("GetSoftwarePackageGroups", New Object() {sessionId, listHandle, noOfSoftwarePackageGroups}, Me.GetSoftwarePackageGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageGroupsOperationCompleted(ByVal arg As Object)
        ' Completion is dropped when nothing subscribes to GetSoftwarePackageGroupsCompleted,
        ' including any Error.
        If (Not (Me.GetSoftwarePackageGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageGroupsCompleted(Me, New GetSoftwarePackageGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases the list handle on the service. Invoke's result array is ignored because there are
    ''' no outputs, but a fault still surfaces as an exception.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        Me.Invoke("CloseSoftwarePackageGroupList", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseSoftwarePackageGroupList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' No outputs come back, yet EndCloseSoftwarePackageGroupList must still be called to
        ' observe a failure.
        Return Me.BeginInvoke("CloseSoftwarePackageGroupList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    Public Sub EndCloseSoftwarePackageGroupList(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke is called only for its waiting and exception rethrow; its empty result is
        ' discarded.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with Nothing as userState.
        Me.CloseSoftwarePackageGroupListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The delegate is created lazily and reused, following the same pattern as the other
        ' operations.
        If (Me.CloseSoftwarePackageGroupListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageGroupListOperationCompleted = AddressOf Me.OnCloseSoftwarePackageGroupListOperationCompleted
        End If
        ' Only the session and handle are sent; the handle should come from a successful open and
        ' should not be used for further Get calls once closed.
        Me.InvokeAsync("CloseSoftwarePackageGroupList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwarePackageGroupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePackageGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Close carries no payload, so the plain AsyncCompletedEventArgs suffices; handlers
            ' learn success only from Error being Nothing and Cancelled being False.
            RaiseEvent CloseSoftwarePackageGroupListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Mirrors OpenSoftwarePackageGroupList but takes a
    ''' SoftwarePackageProcedureGroupPropertiesRequired selector, with softwarePackageGroupId as its
    ''' second element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePackageProcedureGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageProcedureGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageProcedureGroupsSpecified As Boolean)
        ' The four outputs return in ByRef order: handle, its flag, total and its flag, and they
        ' stay untouched if Invoke throws.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageProcedureGroupList", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupPropertiesRequired})
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' A missing total becomes a Nullable without a value and its flag becomes False, because
        ' Nothing converts that way under VB's CType rules.
        totalNoOfSoftwarePackageProcedureGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageProcedureGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Starts the procedure group open without blocking; EndOpenSoftwarePackageProcedureGroupList
    ''' collects the outputs and any exception.
    ''' </summary>
    Public Function BeginOpenSoftwarePackageProcedureGroupList(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePackageProcedureGroupList", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Sub EndOpenSoftwarePackageProcedureGroupList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackageProcedureGroups As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackageProcedureGroupsSpecified As Boolean)
        ' Same four-slot unpacking as the blocking call, after EndInvoke waits for or rethrows
        ' from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageProcedureGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageProcedureGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePackageProcedureGroupListAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired)
        Me.OpenSoftwarePackageProcedureGroupListAsync(sessionId, softwarePackageGroupId, softwarePackageProcedureGroupPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenSoftwarePackageProcedureGroupListAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired, ByVal userState As Object)
        ' Uses a delegate field specific to this operation, created on first use and reused.
        If (Me.OpenSoftwarePackageProcedureGroupListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageProcedureGroupListOperationCompleted = AddressOf Me.OnOpenSoftwarePackageProcedureGroupListOperationCompleted
        End If
        ' The outputs reach subscribers through
        ' OpenSoftwarePackageProcedureGroupListCompletedEventArgs, built from the raw Results
        ' array.
        Me.InvokeAsync("OpenSoftwarePackageProcedureGroupList", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupPropertiesRequired}, Me.OpenSoftwarePackageProcedureGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwarePackageProcedureGroupListOperationCompleted(ByVal arg As Object)
        ' Nothing is raised, and any Error is lost, when no handler is attached.
        If (Not (Me.OpenSoftwarePackageProcedureGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenSoftwarePackageProcedureGroupListCompleted(Me, New OpenSoftwarePackageProcedureGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The response array items are named softwarePackageProcedureGroupPropertiesArray inside a
    ''' nullable GetSoftwarePackageProcedureGroupsReturn wrapper, so a nil wrapper yields Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureGroups As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedureGroupPropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageProcedureGroupsReturn", IsNullable:=true)> SoftwarePackageProcedureGroupProperties()
        ' The handle passed here should come from OpenSoftwarePackageProcedureGroupList, not from
        ' the package group open, because the two lists are opened separately.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureGroups", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedureGroups})
        Return CType(results(0),SoftwarePackageProcedureGroupProperties())
    End Function
    
    Public Function BeginGetSoftwarePackageProcedureGroups(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument layout as the blocking call; EndGetSoftwarePackageProcedureGroups returns
        ' the array.
        Return Me.BeginInvoke("GetSoftwarePackageProcedureGroups", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedureGroups}, callback, asyncState)
    End Function
    
    Public Function EndGetSoftwarePackageProcedureGroups(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureGroupProperties()
        ' EndInvoke rethrows any failure, and index 0 holds the possibly-Nothing array.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureGroupProperties())
    End Function
    
    Public Overloads Sub GetSoftwarePackageProcedureGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureGroups As Long)
        ' Forwards with Nothing as userState.
        Me.GetSoftwarePackageProcedureGroupsAsync(sessionId, listHandle, noOfSoftwarePackageProcedureGroups, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageProcedureGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureGroups As Long, ByVal userState As Object)
        ' The delegate is created once per instance for this operation.
        If (Me.GetSoftwarePackageProcedureGroupsOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureGroupsOperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureGroupsOperationCompleted
        End If
        ' A distinct userState per concurrent page request lets the handler tell the results
        ' apart.
        Me.InvokeAsync("GetSoftwarePackageProcedureGroups", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedureGroups}, Me.GetSoftwarePackageProcedureGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageProcedureGroupsOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is subscribed.
        If (Not (Me.GetSoftwarePackageProcedureGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageProcedureGroupsCompleted(Me, New GetSoftwarePackageProcedureGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases the procedure group list handle; there are no outputs, but faults still throw.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageProcedureGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        Me.Invoke("CloseSoftwarePackageProcedureGroupList", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseSoftwarePackageProcedureGroupList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Must be paired with EndCloseSoftwarePackageProcedureGroupList to observe a failure.
        Return Me.BeginInvoke("CloseSoftwarePackageProcedureGroupList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    Public Sub EndCloseSoftwarePackageProcedureGroupList(ByVal asyncResult As System.IAsyncResult)
        ' Called only for its waiting and rethrow; the empty result is discarded.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageProcedureGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with Nothing as userState.
        Me.CloseSoftwarePackageProcedureGroupListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageProcedureGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Same lazy delegate initialization as the other Async methods.
        If (Me.CloseSoftwarePackageProcedureGroupListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageProcedureGroupListOperationCompleted = AddressOf Me.OnCloseSoftwarePackageProcedureGroupListOperationCompleted
        End If
        ' Sends only the session and handle, in that order.
        Me.InvokeAsync("CloseSoftwarePackageProcedureGroupList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageProcedureGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwarePackageProcedureGroupListOperationCompleted(ByVal arg As Object)
        ' Success is reported through plain AsyncCompletedEventArgs, because there is no result to
        ' carry.
        If (Not (Me.CloseSoftwarePackageProcedureGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CloseSoftwarePackageProcedureGroupListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a job container list scoped by softwareJobContainerId, returning a handle and total
    ''' the same way as the package group opens.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwareJobContainerList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' The four results unpack in ByRef order; a missing slot gives a valueless Nullable or a
        ' False flag.
        Dim results() As Object = Me.Invoke("OpenSoftwareJobContainerList", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired})
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Starts the job container open without blocking, with the same three inputs in the same order
    ''' as the blocking call.
    ''' </summary>
    Public Function BeginOpenSoftwareJobContainerList(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwareJobContainerList", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired}, callback, asyncState)
    End Function
    
End Class
