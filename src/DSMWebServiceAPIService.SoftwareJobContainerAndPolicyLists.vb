' Client proxy methods for list-browsing operations of a SOAP web service that cover software job
' containers, software policies and software package groups, each offered in a synchronous, a
' Begin/End and an event-based Async form. The calling forms pack their arguments into an Object
' array in parameter order and pass it, with the operation name, to the inherited
' SoapHttpClientProtocol machinery, which serializes the request and returns the response parts as
' another Object array. The Open operations yield a list handle and a total count as ByRef
' outputs, while the Get and Close operations take a Long listHandle, so a caller opens a list,
' fetches batches from it and then closes it. The Async forms share per-operation completion
' delegate fields, created on first use, that route results to public events.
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
    ''' Completes the asynchronous job container Open call and unpacks the response; the
    ''' IAsyncResult must come from the matching Begin call. EndInvoke returns the out values in
    ''' declared order: index 0 is the list handle, 1 its Specified flag, 2 the total count and 3
    ''' that count's flag. For example, results of {7, True, 120, True} give handle 7 and a total of
    ''' 120. The array carries no names, so reordering these assignments would silently swap values.
    ''' </summary>
    Public Sub EndOpenSoftwareJobContainerList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A missing or nil handle element arrives as Nothing, which CType turns into a Nullable
        ' with no value rather than zero.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Under VB conversion rules a Nothing entry becomes False here, so the flag reads as not
        ' specified.
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so handlers of the completed event cannot tell overlapping
    ''' calls apart by their state object.
    ''' </summary>
    Public Overloads Sub OpenSoftwareJobContainerListAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired)
        Me.OpenSoftwareJobContainerListAsync(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenSoftwareJobContainerListAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is built once per proxy instance and then reused by every later
        ' call. InvokeAsync invokes it through the caller's synchronization context when the call
        ' ends.
        If (Me.OpenSoftwareJobContainerListOperationCompleted Is Nothing) Then
            Me.OpenSoftwareJobContainerListOperationCompleted = AddressOf Me.OnOpenSoftwareJobContainerListOperationCompleted
        End If
        ' The operation name must match a method of this class that carries
        ' SoapDocumentMethodAttribute, because the base class reads that method's attributes and
        ' parameters to build the message. The argument array is matched to those parameters by
        ' position.
        Me.InvokeAsync("OpenSoftwareJobContainerList", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired}, Me.OpenSoftwareJobContainerListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs that the base class produces when the event-based call
    ''' finishes.
    ''' </summary>
    Private Sub OnOpenSoftwareJobContainerListOperationCompleted(ByVal arg As Object)
        ' Testing the event's implicit backing field skips the cast and the args allocation when
        ' no handler is attached.
        If (Not (Me.OpenSoftwareJobContainerListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed over so that the typed args can expose the four out
            ' values. A handler should check Error and Cancelled before reading them.
            RaiseEvent OpenSoftwareJobContainerListCompleted(Me, New OpenSoftwareJobContainerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Maps the call to document/literal wrapped SOAP with an empty SOAPAction. The parameters
    ''' become child elements of a wrapper element named after the method in the request namespace,
    ''' and the reply is read from the response namespace. The method name, the namespaces and the
    ''' parameter names all shape the XML on the wire. Because of IsNullable, a Nothing sessionId is
    ''' sent as a nil element rather than omitted.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwareJobContainersReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerPropertiesArray", IsNullable:=false)> SoftwareJobContainerProperties()
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainers", New Object() {sessionId, listHandle, noOfSoftwareJobContainers})
        ' The returned array is declared nullable, so the service may yield Nothing instead of an
        ' array, and callers should test for it before iterating. Each item is declared
        ' non-nullable.
        Return CType(results(0),SoftwareJobContainerProperties())
    End Function
    
    ''' <summary>
    ''' Starts the same request without blocking. The callback runs when the reply arrives, and
    ''' asyncState comes back on the IAsyncResult. Each Begin needs a matching
    ''' EndGetSoftwareJobContainers to collect the result or the error.
    ''' </summary>
    Public Function BeginGetSoftwareJobContainers(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwareJobContainers", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Any SOAP fault or transport error is thrown here rather than from Begin. The method returns
    ''' the same possibly-Nothing array as the synchronous form.
    ''' </summary>
    Public Function EndGetSoftwareJobContainers(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwareJobContainerProperties())
    End Function
    
    ''' <summary>
    ''' Same as the four-argument overload with no userState.
    ''' </summary>
    Public Overloads Sub GetSoftwareJobContainersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long)
        Me.GetSoftwareJobContainersAsync(sessionId, listHandle, noOfSoftwareJobContainers, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form: the result arrives through GetSoftwareJobContainersCompleted instead of a
    ''' return value.
    ''' </summary>
    Public Overloads Sub GetSoftwareJobContainersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal userState As Object)
        If (Me.GetSoftwareJobContainersOperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainersOperationCompleted = AddressOf Me.OnGetSoftwareJobContainersOperationCompleted
        End If
        ' Several Async calls may be pending on one proxy. The userState given here is what the
        ' event args carry back, and CancelAsync uses it to pick out the request to cancel.
        Me.InvokeAsync("GetSoftwareJobContainers", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, Me.GetSoftwareJobContainersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the raw results in the typed args for this operation, whose single result is the
    ''' properties array.
    ''' </summary>
    Private Sub OnGetSoftwareJobContainersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobContainersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through unchanged from the base class args.
            RaiseEvent GetSoftwareJobContainersCompleted(Me, New GetSoftwareJobContainersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Close has no outputs, so the wrapped response only matters for signalling failure. Invoke
    ''' throws a SoapException when the service returns a fault.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwareJobContainerList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The returned array is discarded because the operation declares no results.
        Me.Invoke("CloseSoftwareJobContainerList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Only the session and the handle are sent. The handle is not checked locally, so a stale or
    ''' already-closed value is left to the service to reject.
    ''' </summary>
    Public Function BeginCloseSoftwareJobContainerList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwareJobContainerList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Still required after the Begin call even though nothing is returned, because EndInvoke is
    ''' where a failure of the call surfaces.
    ''' </summary>
    Public Sub EndCloseSoftwareJobContainerList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseSoftwareJobContainerListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwareJobContainerListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazily created, reused completion delegate scheme as the other Async forms,
    ''' with its own field.
    ''' </summary>
    Public Overloads Sub CloseSoftwareJobContainerListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwareJobContainerListOperationCompleted Is Nothing) Then
            Me.CloseSoftwareJobContainerListOperationCompleted = AddressOf Me.OnCloseSoftwareJobContainerListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwareJobContainerList", New Object() {sessionId, listHandle}, Me.CloseSoftwareJobContainerListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwareJobContainerListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwareJobContainerListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A plain AsyncCompletedEventArgs is enough because Close yields no values; only
            ' Error, Cancelled and UserState reach the handler.
            RaiseEvent CloseSoftwareJobContainerListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Synchronous Open for software policies: only the three inputs go into the request, and the
    ''' four ByRef parameters are filled from the response. XmlIgnore keeps each Specified parameter
    ''' out of the XML, following the XmlSerializer convention that a member with the Specified
    ''' suffix reports whether its paired element was present.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePolicyList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePolicies As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePoliciesSpecified As Boolean)
        ' Blocks until the reply arrives or the call times out. On a fault it throws before the
        ' assignments below, so the caller's ByRef variables keep whatever values they held.
        Dim results() As Object = Me.Invoke("OpenSoftwarePolicyList", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired})
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' If the reply lacks the total, this entry is Nothing and the next one is False, so
        ' callers should test the flag or HasValue before using the count.
        totalNoOfSoftwarePolicies = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePoliciesSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Begin half of the policy Open call; the outputs come back only through
    ''' EndOpenSoftwarePolicyList.
    ''' </summary>
    Public Function BeginOpenSoftwarePolicyList(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePolicyList", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks the same four positional values as the synchronous form, in the same order; any
    ''' error from the call is thrown by EndInvoke before they are read.
    ''' </summary>
    Public Sub EndOpenSoftwarePolicyList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePolicies As System.Nullable(Of Long), ByRef totalNoOfSoftwarePoliciesSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePolicies = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePoliciesSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Same as the overload below with Nothing as userState.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePolicyListAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired)
        Me.OpenSoftwarePolicyListAsync(sessionId, softwarePolicyId, softwarePolicyPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenSoftwarePolicyListAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyPropertiesRequired As SoftwarePolicyPropertiesRequired, ByVal userState As Object)
        ' The delegate is created on the first Async Open for policies and kept in its field for
        ' later calls.
        If (Me.OpenSoftwarePolicyListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePolicyListOperationCompleted = AddressOf Me.OnOpenSoftwarePolicyListOperationCompleted
        End If
        Me.InvokeAsync("OpenSoftwarePolicyList", New Object() {sessionId, softwarePolicyId, softwarePolicyPropertiesRequired}, Me.OpenSoftwarePolicyListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised only when a handler is subscribed. The typed args receive the raw four-value Results
    ''' array plus error, cancellation and state.
    ''' </summary>
    Private Sub OnOpenSoftwarePolicyListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwarePolicyListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenSoftwarePolicyListCompleted(Me, New OpenSoftwarePolicyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches the next batch of policies from an open list. noOfSoftwarePolicies is sent as given:
    ''' the proxy does no range check, so zero, negative or oversized counts are left to the
    ''' service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePolicies(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePoliciesReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePolicyPropertiesArray", IsNullable:=false)> SoftwarePolicyProperties()
        Dim results() As Object = Me.Invoke("GetSoftwarePolicies", New Object() {sessionId, listHandle, noOfSoftwarePolicies})
        ' The array is declared nullable, so Nothing is a possible result and must be handled
        ' before iterating.
        Return CType(results(0),SoftwarePolicyProperties())
    End Function
    
    ''' <summary>
    ''' Non-blocking form; pair it with EndGetSoftwarePolicies on the returned IAsyncResult.
    ''' </summary>
    Public Function BeginGetSoftwarePolicies(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePolicies", New Object() {sessionId, listHandle, noOfSoftwarePolicies}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Casting results(0) back to the properties array mirrors the synchronous form; a nil array
    ''' yields Nothing here too.
    ''' </summary>
    Public Function EndGetSoftwarePolicies(ByVal asyncResult As System.IAsyncResult) As SoftwarePolicyProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePolicyProperties())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetSoftwarePoliciesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long)
        Me.GetSoftwarePoliciesAsync(sessionId, listHandle, noOfSoftwarePolicies, Nothing)
    End Sub
    
    ''' <summary>
    ''' Results are delivered through GetSoftwarePoliciesCompleted on the caller's synchronization
    ''' context.
    ''' </summary>
    Public Overloads Sub GetSoftwarePoliciesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicies As Long, ByVal userState As Object)
        If (Me.GetSoftwarePoliciesOperationCompleted Is Nothing) Then
            Me.GetSoftwarePoliciesOperationCompleted = AddressOf Me.OnGetSoftwarePoliciesOperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePolicies", New Object() {sessionId, listHandle, noOfSoftwarePolicies}, Me.GetSoftwarePoliciesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds the typed args only when a handler is attached; the single result is the policy
    ''' properties array.
    ''' </summary>
    Private Sub OnGetSoftwarePoliciesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePoliciesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePoliciesCompleted(Me, New GetSoftwarePoliciesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases a policy list by handle. It returns nothing and throws on a service fault.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePolicyList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The result array is ignored because the operation declares no outputs.
        Me.Invoke("CloseSoftwarePolicyList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' The IAsyncResult must be passed to EndCloseSoftwarePolicyList so that any error is observed.
    ''' </summary>
    Public Function BeginCloseSoftwarePolicyList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwarePolicyList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Has no value to return; it exists to finish the call and rethrow a failure.
    ''' </summary>
    Public Sub EndCloseSoftwarePolicyList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseSoftwarePolicyListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwarePolicyListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Close for policies reports completion through an event carrying only error, cancellation and
    ''' userState.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePolicyListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePolicyListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePolicyListOperationCompleted = AddressOf Me.OnCloseSoftwarePolicyListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwarePolicyList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePolicyListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Skips building the args when CloseSoftwarePolicyListCompleted has no subscribers.
    ''' </summary>
    Private Sub OnCloseSoftwarePolicyListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePolicyListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No Results are passed, matching the void operation.
            RaiseEvent CloseSoftwarePolicyListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a package group list for the given group id and returns a handle and total count
    ''' through the ByRef parameters. It follows the same wrapped SOAP mapping and Specified-flag
    ''' convention as the other Open operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePackageGroupListRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageGroupsSpecified As Boolean)
        ' The three inputs are sent in parameter order. The reply's four values are then assigned
        ' from fixed positions, so the element order of the response and these indexes must stay
        ' aligned.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageGroupListRecursive", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired})
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Starts the package group Open without blocking; the handle and count are obtained only
    ''' through the matching End call.
    ''' </summary>
    Public Function BeginOpenSoftwarePackageGroupListRecursive(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePackageGroupListRecursive", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Unpacks handle, flag, total and flag from positions 0 to 3. For example, {3, True, Nothing,
    ''' False} gives handle 3 and a count with no value.
    ''' </summary>
    Public Sub EndOpenSoftwarePackageGroupListRecursive(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackageGroups As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackageGroupsSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Convenience overload passing Nothing as userState.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePackageGroupListRecursiveAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired)
        Me.OpenSoftwarePackageGroupListRecursiveAsync(sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based Open for package groups, using its own lazily created completion delegate.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePackageGroupListRecursiveAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupPropertiesRequired As SoftwarePackageGroupPropertiesRequired, ByVal userState As Object)
        If (Me.OpenSoftwarePackageGroupListRecursiveOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageGroupListRecursiveOperationCompleted = AddressOf Me.OnOpenSoftwarePackageGroupListRecursiveOperationCompleted
        End If
        Me.InvokeAsync("OpenSoftwarePackageGroupListRecursive", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupPropertiesRequired}, Me.OpenSoftwarePackageGroupListRecursiveOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the completed event with typed args built from the raw four-value results.
    ''' </summary>
    Private Sub OnOpenSoftwarePackageGroupListRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwarePackageGroupListRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenSoftwarePackageGroupListRecursiveCompleted(Me, New OpenSoftwarePackageGroupListRecursiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads the next batch of package groups from an open list. The array may come back as
    ''' Nothing, and its items are declared non-nullable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageGroupsRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageGroups As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageGroupsRecursiveReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageGroupPropertiesArray", IsNullable:=false)> SoftwarePackageGroupProperties()
        ' The listHandle and count Longs are sent as plain values; only sessionId can be sent as
        ' nil.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageGroupsRecursive", New Object() {sessionId, listHandle, noOfSoftwarePackageGroups})
        Return CType(results(0),SoftwarePackageGroupProperties())
    End Function
    
    ''' <summary>
    ''' Non-blocking form of the batch fetch; asyncState is returned on the IAsyncResult.
    ''' </summary>
    Public Function BeginGetSoftwarePackageGroupsRecursive(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageGroupsRecursive", New Object() {sessionId, listHandle, noOfSoftwarePackageGroups}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of the call, then returns the possibly-Nothing array.
    ''' </summary>
    Public Function EndGetSoftwarePackageGroupsRecursive(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageGroupProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageGroupProperties())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageGroupsRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageGroups As Long)
        Me.GetSoftwarePackageGroupsRecursiveAsync(sessionId, listHandle, noOfSoftwarePackageGroups, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate for this operation is created on first use and reused, like the
    ''' others.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageGroupsRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageGroups As Long, ByVal userState As Object)
        If (Me.GetSoftwarePackageGroupsRecursiveOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageGroupsRecursiveOperationCompleted = AddressOf Me.OnGetSoftwarePackageGroupsRecursiveOperationCompleted
        End If
        ' The operation name and argument order must match GetSoftwarePackageGroupsRecursive,
        ' whose attributes define the message.
        Me.InvokeAsync("GetSoftwarePackageGroupsRecursive", New Object() {sessionId, listHandle, noOfSoftwarePackageGroups}, Me.GetSoftwarePackageGroupsRecursiveOperationCompleted, userState)
    End Sub
    
End Class
