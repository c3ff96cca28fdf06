' Calls six SOAP operations of a remote service: opening, reading and closing a list of exceptions
' for one software policy, and linking or unlinking packages and package groups to a package
' group. Each operation comes in four forms that share one operation name string: a blocking
' method carrying the SOAP attributes, a Begin/End pair built on IAsyncResult, and an event-based
' ...Async method that reports back through a raised Completed event. The handle returned by the
' open call is the Long that the get and close calls take, so a caller opens, reads with that
' handle, then closes. Every call also carries a session id. The only state kept on the instance
' between calls is the per-operation completion delegates and the event subscriptions.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Document/literal with wrapped parameters: the three inputs travel as child elements of one
    ''' element named after the operation, in the request namespace. The response values are mapped
    ''' back to the ByRef parameters in declaration order. The Boolean companions marked XmlIgnore
    ''' follow the serializer's Specified convention, so they report whether the matching value
    ''' element was present instead of being sent as elements themselves.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePolicySoftwarePolicyExceptionList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePolicyExceptionPropertiesRequired As SoftwarePolicyExceptionPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePolicyExceptions As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfSoftwarePolicyExceptionsSpecified As Boolean)
        ' Invoke blocks until the response arrives and throws if the service returns a fault, so
        ' the ByRef outputs are only assigned on success. The returned array holds only the out
        ' values, never the inputs.
        Dim results() As Object = Me.Invoke("OpenSoftwarePolicySoftwarePolicyExceptionList", New Object() {sessionId, softwarePolicyId, softwarePolicyExceptionPropertiesRequired})
        ' The result indexes follow the ByRef parameter order. For example, results {42L, True,
        ' 7L, True} give handle 42 and total 7, and both flags are True.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' If the handle element was absent, this flag is False and OpenListHandle can be Nothing.
        ' Calling .Value on it before passing it to the get or close call would then throw.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' Same pattern as the handle: the count is Nullable(Of Long) and comes with its own
        ' presence flag at index 3.
        totalNoOfSoftwarePolicyExceptions = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePolicyExceptionsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking. The string must match the attributed method's name
    ''' exactly, because the base class finds the SOAP mapping by that name.
    ''' </summary>
    Public Function BeginOpenSoftwarePolicySoftwarePolicyExceptionList(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyExceptionPropertiesRequired As SoftwarePolicyExceptionPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePolicySoftwarePolicyExceptionList", New Object() {sessionId, softwarePolicyId, softwarePolicyExceptionPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult from the matching Begin call. It unpacks the four outputs in
    ''' the same index order as the blocking call.
    ''' </summary>
    Public Sub EndOpenSoftwarePolicySoftwarePolicyExceptionList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePolicyExceptions As System.Nullable(Of Long), ByRef totalNoOfSoftwarePolicyExceptionsSpecified As Boolean)
        ' EndInvoke waits if the call is still running and rethrows any fault from it here, not in
        ' the callback.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePolicyExceptions = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePolicyExceptionsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Convenience overload: passes Nothing as userState, so completions from overlapping calls
    ''' made through this overload cannot be told apart by state.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePolicySoftwarePolicyExceptionListAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyExceptionPropertiesRequired As SoftwarePolicyExceptionPropertiesRequired)
        Me.OpenSoftwarePolicySoftwarePolicyExceptionListAsync(sessionId, softwarePolicyId, softwarePolicyExceptionPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form. The result arrives via
    ''' OpenSoftwarePolicySoftwarePolicyExceptionListCompleted, not as a return value. When several
    ''' calls are outstanding at once, each needs its own userState object, because the base class
    ''' tracks pending calls by it.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePolicySoftwarePolicyExceptionListAsync(ByVal sessionId As String, ByVal softwarePolicyId As String, ByVal softwarePolicyExceptionPropertiesRequired As SoftwarePolicyExceptionPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created once, on first use, and then reused for every later
        ' call of this operation on the same instance.
        If (Me.OpenSoftwarePolicySoftwarePolicyExceptionListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePolicySoftwarePolicyExceptionListOperationCompleted = AddressOf Me.OnOpenSoftwarePolicySoftwarePolicyExceptionListOperationCompleted
        End If
        ' The completion delegate is run through the synchronization context captured when the
        ' call started. For a UI thread, that means handlers run back on that thread.
        Me.InvokeAsync("OpenSoftwarePolicySoftwarePolicyExceptionList", New Object() {sessionId, softwarePolicyId, softwarePolicyExceptionPropertiesRequired}, Me.OpenSoftwarePolicySoftwarePolicyExceptionListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The arg is the InvokeCompletedEventArgs built by the base class. It carries the results, any
    ''' error, the cancelled flag and the caller's userState.
    ''' </summary>
    Private Sub OnOpenSoftwarePolicySoftwarePolicyExceptionListOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field, so no event args are built when nothing is subscribed.
        ' The outcome, including any error, is then dropped silently.
        If (Not (Me.OpenSoftwarePolicySoftwarePolicyExceptionListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw results array. Reading a result from them when Error
            ' is set or the call was cancelled is expected to throw rather than return stale data.
            RaiseEvent OpenSoftwarePolicySoftwarePolicyExceptionListCompleted(Me, New OpenSoftwarePolicySoftwarePolicyExceptionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The returned array is wrapped in an element named
    ''' GetSoftwarePolicySoftwarePolicyExceptionsReturn, which may be nil, with one
    ''' softwarePolicyExceptionPropertiesArray element per item, which may not be nil.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePolicySoftwarePolicyExceptions(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicyExceptions As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("softwarePolicyExceptionPropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePolicySoftwarePolicyExceptionsReturn", IsNullable:=true)> SoftwarePolicyExceptionProperties()
        ' listHandle is the unwrapped handle from the open call. noOfSoftwarePolicyExceptions is
        ' sent as given; no range check is made on this side.
        Dim results() As Object = Me.Invoke("GetSoftwarePolicySoftwarePolicyExceptions", New Object() {sessionId, listHandle, noOfSoftwarePolicyExceptions})
        ' A nil return element becomes Nothing here rather than an empty array, so callers must
        ' test for both Nothing and zero length.
        Return CType(results(0),SoftwarePolicyExceptionProperties())
    End Function
    
    ''' <summary>
    ''' Non-blocking form of the get call. The string must keep matching the attributed method name
    ''' for the SOAP mapping to be found.
    ''' </summary>
    Public Function BeginGetSoftwarePolicySoftwarePolicyExceptions(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicyExceptions As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePolicySoftwarePolicyExceptions", New Object() {sessionId, listHandle, noOfSoftwarePolicyExceptions}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the same array, or Nothing, that the blocking form would. A fault from the call
    ''' surfaces as an exception from this method.
    ''' </summary>
    Public Function EndGetSoftwarePolicySoftwarePolicyExceptions(ByVal asyncResult As System.IAsyncResult) As SoftwarePolicyExceptionProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePolicyExceptionProperties())
    End Function
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing as the state.
    ''' </summary>
    Public Overloads Sub GetSoftwarePolicySoftwarePolicyExceptionsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicyExceptions As Long)
        Me.GetSoftwarePolicySoftwarePolicyExceptionsAsync(sessionId, listHandle, noOfSoftwarePolicyExceptions, Nothing)
    End Sub
    
    ''' <summary>
    ''' Results are delivered through GetSoftwarePolicySoftwarePolicyExceptionsCompleted, whose
    ''' typed args wrap the raw results.
    ''' </summary>
    Public Overloads Sub GetSoftwarePolicySoftwarePolicyExceptionsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePolicyExceptions As Long, ByVal userState As Object)
        ' Lazily created and cached, like the other operations' completion delegates.
        If (Me.GetSoftwarePolicySoftwarePolicyExceptionsOperationCompleted Is Nothing) Then
            Me.GetSoftwarePolicySoftwarePolicyExceptionsOperationCompleted = AddressOf Me.OnGetSoftwarePolicySoftwarePolicyExceptionsOperationCompleted
        End If
        ' The argument array order must match the attributed method's parameters, because the
        ' serializer matches them by position.
        Me.InvokeAsync("GetSoftwarePolicySoftwarePolicyExceptions", New Object() {sessionId, listHandle, noOfSoftwarePolicyExceptions}, Me.GetSoftwarePolicySoftwarePolicyExceptionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the captured context once the asynchronous get finishes or fails.
    ''' </summary>
    Private Sub OnGetSoftwarePolicySoftwarePolicyExceptionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePolicySoftwarePolicyExceptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args wrap invokeArgs.Results, whose first element is the exception array
            ' or Nothing.
            RaiseEvent GetSoftwarePolicySoftwarePolicyExceptionsCompleted(Me, New GetSoftwarePolicySoftwarePolicyExceptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns nothing, so the response carries no values. Only a fault from the service reaches
    ''' the caller, as an exception from Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePolicySoftwarePolicyExceptionList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The return value of Invoke is discarded, because this operation has no outputs.
        Me.Invoke("CloseSoftwarePolicySoftwarePolicyExceptionList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Non-blocking close; pair it with EndCloseSoftwarePolicySoftwarePolicyExceptionList to
    ''' observe errors.
    ''' </summary>
    Public Function BeginCloseSoftwarePolicySoftwarePolicyExceptionList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwarePolicySoftwarePolicyExceptionList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Has no outputs, but calling it is still the only way a Begin-started close reports a
    ''' failure.
    ''' </summary>
    Public Sub EndCloseSoftwarePolicySoftwarePolicyExceptionList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePolicySoftwarePolicyExceptionListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwarePolicySoftwarePolicyExceptionListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion comes through CloseSoftwarePolicySoftwarePolicyExceptionListCompleted, with no
    ''' result payload.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePolicySoftwarePolicyExceptionListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePolicySoftwarePolicyExceptionListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePolicySoftwarePolicyExceptionListOperationCompleted = AddressOf Me.OnCloseSoftwarePolicySoftwarePolicyExceptionListOperationCompleted
        End If
        ' Same lazy delegate and context-bound completion as the open and get calls.
        Me.InvokeAsync("CloseSoftwarePolicySoftwarePolicyExceptionList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePolicySoftwarePolicyExceptionListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base-class completion args into the plain form used by operations without
    ''' results.
    ''' </summary>
    Private Sub OnCloseSoftwarePolicySoftwarePolicyExceptionListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePolicySoftwarePolicyExceptionListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' AsyncCompletedEventArgs is used instead of a typed class because the close call
            ' returns nothing. Only the error, the cancelled flag and the userState are passed on.
            RaiseEvent CloseSoftwarePolicySoftwarePolicyExceptionListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The IDs go out as one array element, which may be nil, with a stringElements child per ID.
    ''' Passing Nothing sends a nil array, while an empty array sends an empty wrapper.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSoftwarePackagesToSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwarePackageIds() As String)
        ' The whole ID array goes in one request. No splitting or duplicate removal happens on
        ' this side.
        Me.Invoke("LinkSoftwarePackagesToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageIds})
    End Sub
    
    ''' <summary>
    ''' Non-blocking link call; any fault is rethrown by the matching End call.
    ''' </summary>
    Public Function BeginLinkSoftwarePackagesToSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("LinkSoftwarePackagesToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Has no result; it exists to wait for completion and surface errors.
    ''' </summary>
    Public Sub EndLinkSoftwarePackagesToSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub LinkSoftwarePackagesToSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageIds() As String)
        Me.LinkSoftwarePackagesToSoftwarePackageGroupAsync(sessionId, softwarePackageGroupId, softwarePackageIds, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion is reported through LinkSoftwarePackagesToSoftwarePackageGroupCompleted.
    ''' </summary>
    Public Overloads Sub LinkSoftwarePackagesToSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageIds() As String, ByVal userState As Object)
        ' The delegate is cached on first use and shared by every later call of this operation.
        If (Me.LinkSoftwarePackagesToSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.LinkSoftwarePackagesToSoftwarePackageGroupOperationCompleted = AddressOf Me.OnLinkSoftwarePackagesToSoftwarePackageGroupOperationCompleted
        End If
        ' The array reference is passed to the serializer as is. Changing its contents before the
        ' request is written could change what is sent.
        Me.InvokeAsync("LinkSoftwarePackagesToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageIds}, Me.LinkSoftwarePackagesToSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Has no results to wrap, so it forwards only the status fields.
    ''' </summary>
    Private Sub OnLinkSoftwarePackagesToSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.LinkSoftwarePackagesToSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured at the start of the call. Handlers should check Error
            ' before assuming the link took effect.
            RaiseEvent LinkSoftwarePackagesToSoftwarePackageGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wire shape as the link call. The order of XmlArrayAttribute and XmlArrayItemAttribute
    ''' differs here, but attribute order has no effect on serialization.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSoftwarePackagesFromSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageIds() As String)
        ' A nil or empty ID array is sent as is. How the service treats it is decided on its side.
        Me.Invoke("UnlinkSoftwarePackagesFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageIds})
    End Sub
    
    ''' <summary>
    ''' Non-blocking unlink; the matching End call rethrows any fault.
    ''' </summary>
    Public Function BeginUnlinkSoftwarePackagesFromSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UnlinkSoftwarePackagesFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the unlink to finish and surfaces any error; there is no value to return.
    ''' </summary>
    Public Sub EndUnlinkSoftwarePackagesFromSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub UnlinkSoftwarePackagesFromSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageIds() As String)
        Me.UnlinkSoftwarePackagesFromSoftwarePackageGroupAsync(sessionId, softwarePackageGroupId, softwarePackageIds, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion is reported through UnlinkSoftwarePackagesFromSoftwarePackageGroupCompleted.
    ''' </summary>
    Public Overloads Sub UnlinkSoftwarePackagesFromSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageIds() As String, ByVal userState As Object)
        ' Created once and reused, so repeated async unlinks do not allocate new delegates.
        If (Me.UnlinkSoftwarePackagesFromSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.UnlinkSoftwarePackagesFromSoftwarePackageGroupOperationCompleted = AddressOf Me.OnUnlinkSoftwarePackagesFromSoftwarePackageGroupOperationCompleted
        End If
        ' The operation name string and the argument order must both match the attributed method
        ' above.
        Me.InvokeAsync("UnlinkSoftwarePackagesFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageIds}, Me.UnlinkSoftwarePackagesFromSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base-class args into the plain completion args for a call with no results.
    ''' </summary>
    Private Sub OnUnlinkSoftwarePackagesFromSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.UnlinkSoftwarePackagesFromSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, cancelled flag and userState are the only outcome data. Without a subscriber,
            ' a failure here goes unnoticed.
            RaiseEvent UnlinkSoftwarePackagesFromSoftwarePackageGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same array wire shape as the package link, but the IDs name package groups, linked under the
    ''' group named by softwarePackageGroupId.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSoftwarePackageGroupsToSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal softwarePackageGroupIds() As String)
        ' Sends the target group ID and the child group IDs in one request, with no local checks
        ' such as linking a group to itself.
        Me.Invoke("LinkSoftwarePackageGroupsToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupIds})
    End Sub
    
    ''' <summary>
    ''' Non-blocking form; its outcome, including faults, comes from the matching End call.
    ''' </summary>
    Public Function BeginLinkSoftwarePackageGroupsToSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("LinkSoftwarePackageGroupsToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the group link finishes and rethrows any fault.
    ''' </summary>
    Public Sub EndLinkSoftwarePackageGroupsToSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub LinkSoftwarePackageGroupsToSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupIds() As String)
        Me.LinkSoftwarePackageGroupsToSoftwarePackageGroupAsync(sessionId, softwarePackageGroupId, softwarePackageGroupIds, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion is reported through LinkSoftwarePackageGroupsToSoftwarePackageGroupCompleted.
    ''' </summary>
    Public Overloads Sub LinkSoftwarePackageGroupsToSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupIds() As String, ByVal userState As Object)
        ' The completion delegate is created lazily, once per instance.
        If (Me.LinkSoftwarePackageGroupsToSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.LinkSoftwarePackageGroupsToSoftwarePackageGroupOperationCompleted = AddressOf Me.OnLinkSoftwarePackageGroupsToSoftwarePackageGroupOperationCompleted
        End If
        ' The array order matches the attributed method's parameters, which the serializer relies
        ' on.
        Me.InvokeAsync("LinkSoftwarePackageGroupsToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupIds}, Me.LinkSoftwarePackageGroupsToSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards only status fields, because the group link returns no data.
    ''' </summary>
    Private Sub OnLinkSoftwarePackageGroupsToSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.LinkSoftwarePackageGroupsToSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the captured context. Error is set when the service rejected the request
            ' or the transport failed.
            RaiseEvent LinkSoftwarePackageGroupsToSoftwarePackageGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Mirror of the group link: same array shape, with the item element named stringElements and a
    ''' nil array allowed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSoftwarePackageGroupsFromSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageGroupIds() As String)
        ' All child group IDs go in one request, unchanged on this side.
        Me.Invoke("UnlinkSoftwarePackageGroupsFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupIds})
    End Sub
    
    ''' <summary>
    ''' Non-blocking group unlink; use the matching End call to see whether it succeeded.
    ''' </summary>
    Public Function BeginUnlinkSoftwarePackageGroupsFromSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UnlinkSoftwarePackageGroupsFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupIds}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the group unlink and rethrows any fault; there is no return data.
    ''' </summary>
    Public Sub EndUnlinkSoftwarePackageGroupsFromSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupIds() As String)
        Me.UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupAsync(sessionId, softwarePackageGroupId, softwarePackageGroupIds, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion is reported through UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupCompleted.
    ''' </summary>
    Public Overloads Sub UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageGroupIds() As String, ByVal userState As Object)
        ' Cached on first use, like every other operation's completion delegate on this instance.
        If (Me.UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupOperationCompleted = AddressOf Me.OnUnlinkSoftwarePackageGroupsFromSoftwarePackageGroupOperationCompleted
        End If
        ' The string and argument order must stay in step with the attributed method, or the SOAP
        ' mapping lookup fails at run time.
        Me.InvokeAsync("UnlinkSoftwarePackageGroupsFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageGroupIds}, Me.UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Last completion handler; it follows the same pattern as the other operations without
    ''' results.
    ''' </summary>
    Private Sub OnUnlinkSoftwarePackageGroupsFromSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes on the error, the cancelled flag and the userState only, so callers tell
            ' overlapping unlinks apart by userState.
            RaiseEvent UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
