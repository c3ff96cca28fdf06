' Wraps a set of remote SOAP operations as client proxy methods: paging through a unit's inventory
' items, and resuming, suspending, cancelling or creating recover and renew software jobs. Each
' operation has three call shapes that share one wire operation name. The blocking method is built
' on Invoke, the Begin/End pair on BeginInvoke and EndInvoke, and the event-based Async pair on
' InvokeAsync, whose completion goes through a private On…OperationCompleted handler that raises
' the matching Completed event. Inventory reading uses a handle: OpenUnitInventoryItemList yields
' a list handle and a total count, GetUnitInventoryItems reads from that handle, and
' CloseUnitInventoryItemList takes the same handle.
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
    Public Overloads Sub OpenUnitInventoryItemList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitInventoryGroupProperties As UnitInventoryGroupProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitInventoryItemPropertiesRequired As UnitInventoryItemPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
        System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitInventoryItems As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
        System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitInventoryItemsSpecified As Boolean)
        ' Invoke serializes the four arguments into a wrapped, literal request element named after
        ' the operation and blocks until the response is parsed. Because this Sub has no return
        ' value, the returned array holds only the response's output values, in the order of the
        ' ByRef parameters.
        Dim results() As Object = Me.Invoke("OpenUnitInventoryItemList", New Object() {sessionId, unitId, unitInventoryGroupProperties, unitInventoryItemPropertiesRequired})
        ' CType of a Nothing element gives a Nullable(Of Long) with no value, so a nil handle
        ' arrives as HasValue = False rather than as an exception.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified flag comes back next to the value and tells whether the handle element was
        ' present. Check it together with HasValue before passing the handle on, because
        ' GetUnitInventoryItems and CloseUnitInventoryItemList take a plain Long.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total uses the same nullable-plus-Specified pairing as the handle, at indexes 2 and
        ' 3. Any reordering of the ByRef parameters must be mirrored here and in
        ' EndOpenUnitInventoryItemList.
        totalNoOfUnitInventoryItems = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitInventoryItemsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitInventoryItemList(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryGroupProperties As UnitInventoryGroupProperties, ByVal unitInventoryItemPropertiesRequired As UnitInventoryItemPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same four request values without blocking. The outputs can only be read by
        ' passing the returned IAsyncResult to EndOpenUnitInventoryItemList; callback and
        ' asyncState are handed through to the base class unchanged.
        Return Me.BeginInvoke("OpenUnitInventoryItemList", New Object() {sessionId, unitId, unitInventoryGroupProperties, unitInventoryItemPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EndOpenUnitInventoryItemList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUnitInventoryItems As System.Nullable(Of Long), ByRef totalNoOfUnitInventoryItemsSpecified As Boolean)
        ' EndInvoke waits if the call is still running and rethrows any failure from the request.
        ' Its array has the same index layout as the synchronous form, so the two unpacking blocks
        ' must stay in step.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitInventoryItems = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitInventoryItemsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitInventoryItemListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryGroupProperties As UnitInventoryGroupProperties, ByVal unitInventoryItemPropertiesRequired As UnitInventoryItemPropertiesRequired)
        ' The short overload supplies Nothing as userState, so the call carries no token for the
        ' base class CancelAsync to match.
        Me.OpenUnitInventoryItemListAsync(sessionId, unitId, unitInventoryGroupProperties, unitInventoryItemPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitInventoryItemListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryGroupProperties As UnitInventoryGroupProperties, ByVal unitInventoryItemPropertiesRequired As UnitInventoryItemPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field, so later calls
        ' reuse one callback instead of allocating a new one each time.
        If (Me.OpenUnitInventoryItemListOperationCompleted Is Nothing) Then
            Me.OpenUnitInventoryItemListOperationCompleted = AddressOf Me.OnOpenUnitInventoryItemListOperationCompleted
        End If
        ' InvokeAsync returns at once. The completion callback is posted to the synchronization
        ' context captured at call time, such as a UI thread, and userState comes back on the
        ' event args.
        Me.InvokeAsync("OpenUnitInventoryItemList", New Object() {sessionId, unitId, unitInventoryGroupProperties, unitInventoryItemPropertiesRequired}, Me.OpenUnitInventoryItemListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenUnitInventoryItemListOperationCompleted(ByVal arg As Object)
        ' The test reads the event's backing field, so when nothing is subscribed the outcome is
        ' dropped, including any error from the call.
        If (Not (Me.OpenUnitInventoryItemListCompletedEvent) Is Nothing) Then
            ' The base class always calls this handler with InvokeCompletedEventArgs, which
            ' carries the deserialized output array.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, holding handle, flag, total and flag in response order, is
            ' wrapped in typed event args together with the error, cancellation flag and caller's
            ' userState.
            RaiseEvent OpenUnitInventoryItemListCompleted(Me, New OpenUnitInventoryItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitInventoryItems(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryItems As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("unitInventoryItemPropertiesArray", IsNullable:=false),  _
        System.Xml.Serialization.XmlArrayAttribute("GetUnitInventoryItemsReturn", IsNullable:=true)> UnitInventoryItemProperties()
        ' listHandle and noOfUnitInventoryItems are non-nullable Longs, so they are always
        ' serialized, even as zero. The single result is the return array read from the
        ' GetUnitInventoryItemsReturn element, with each entry in an element named
        ' unitInventoryItemPropertiesArray.
        Dim results() As Object = Me.Invoke("GetUnitInventoryItems", New Object() {sessionId, listHandle, noOfUnitInventoryItems})
        ' The return element is declared nillable, so a nil response deserializes to Nothing
        ' rather than an empty array; callers iterating the result need to allow for both.
        Return CType(results(0),UnitInventoryItemProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitInventoryItems(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryItems As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the page read. The array of item properties is only available from
        ' EndGetUnitInventoryItems with the returned IAsyncResult.
        Return Me.BeginInvoke("GetUnitInventoryItems", New Object() {sessionId, listHandle, noOfUnitInventoryItems}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitInventoryItems(ByVal asyncResult As System.IAsyncResult) As UnitInventoryItemProperties()
        ' The return value sits at index 0, as in the synchronous form. Any fault raised by the
        ' request surfaces from EndInvoke at this point.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UnitInventoryItemProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitInventoryItemsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryItems As Long)
        ' Delegates with no userState, leaving the call without a token for the base class
        ' CancelAsync to match.
        Me.GetUnitInventoryItemsAsync(sessionId, listHandle, noOfUnitInventoryItems, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitInventoryItemsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryItems As Long, ByVal userState As Object)
        ' Same lazy, cached completion delegate pattern as the other operations, with its own
        ' field so completions of different operations never cross.
        If (Me.GetUnitInventoryItemsOperationCompleted Is Nothing) Then
            Me.GetUnitInventoryItemsOperationCompleted = AddressOf Me.OnGetUnitInventoryItemsOperationCompleted
        End If
        ' The handle and page size go out as boxed Longs in the same order as the synchronous
        ' request.
        Me.InvokeAsync("GetUnitInventoryItems", New Object() {sessionId, listHandle, noOfUnitInventoryItems}, Me.GetUnitInventoryItemsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitInventoryItemsOperationCompleted(ByVal arg As Object)
        ' With no subscriber the result is not delivered anywhere, so an Async caller must attach
        ' GetUnitInventoryItemsCompleted before starting the call.
        If (Not (Me.GetUnitInventoryItemsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed event args receive the whole Results array; the item array is its first
            ' element, as in the synchronous form.
            RaiseEvent GetUnitInventoryItemsCompleted(Me, New GetUnitInventoryItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitInventoryItemList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The operation has no outputs, so the Invoke result is discarded. A server fault still
        ' surfaces as an exception from Invoke, and that is the only sign the close failed.
        Me.Invoke("CloseUnitInventoryItemList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitInventoryItemList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the close without blocking; EndCloseUnitInventoryItemList must still be called to
        ' observe any failure.
        Return Me.BeginInvoke("CloseUnitInventoryItemList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitInventoryItemList(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke is called only for its waiting and exception behaviour, since there is no
        ' output to read.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitInventoryItemListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' The short overload passes Nothing as userState.
        Me.CloseUnitInventoryItemListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitInventoryItemListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Lazily caches this operation's completion delegate, as the other Async methods do.
        If (Me.CloseUnitInventoryItemListOperationCompleted Is Nothing) Then
            Me.CloseUnitInventoryItemListOperationCompleted = AddressOf Me.OnCloseUnitInventoryItemListOperationCompleted
        End If
        ' The handle is sent as a boxed Long, so a value read from a Nullable handle must be
        ' unwrapped before this call.
        Me.InvokeAsync("CloseUnitInventoryItemList", New Object() {sessionId, listHandle}, Me.CloseUnitInventoryItemListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseUnitInventoryItemListOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached, which also hides any error from the close.
        If (Not (Me.CloseUnitInventoryItemListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs is used because the operation returns nothing; only
            ' error, cancellation and userState are passed on.
            RaiseEvent CloseUnitInventoryItemListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ResumeSoftwareJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarejobsIds() As String)
        ' Each id is written as a stringElements child of the array element. Passing Nothing sends
        ' a nil array element because the array is nillable, while an empty array sends an empty
        ' wrapper; the two reach the server differently.
        Me.Invoke("ResumeSoftwareJobs", New Object() {sessionId, softwarejobsIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginResumeSoftwareJobs(ByVal sessionId As String, ByVal softwarejobsIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same id array and session as the blocking form, sent without waiting; completion is read
        ' through EndResumeSoftwareJobs.
        Return Me.BeginInvoke("ResumeSoftwareJobs", New Object() {sessionId, softwarejobsIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndResumeSoftwareJobs(ByVal asyncResult As System.IAsyncResult)
        ' Only waits and rethrows, because the resume operation returns no values.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResumeSoftwareJobsAsync(ByVal sessionId As String, ByVal softwarejobsIds() As String)
        ' Forwards with a Nothing userState.
        Me.ResumeSoftwareJobsAsync(sessionId, softwarejobsIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResumeSoftwareJobsAsync(ByVal sessionId As String, ByVal softwarejobsIds() As String, ByVal userState As Object)
        ' Caches the resume completion delegate on first use.
        If (Me.ResumeSoftwareJobsOperationCompleted Is Nothing) Then
            Me.ResumeSoftwareJobsOperationCompleted = AddressOf Me.OnResumeSoftwareJobsOperationCompleted
        End If
        ' Each call posts its own completion, and the userState given here returns on the
        ' ResumeSoftwareJobsCompleted args so a handler can tell concurrent resumes apart.
        Me.InvokeAsync("ResumeSoftwareJobs", New Object() {sessionId, softwarejobsIds}, Me.ResumeSoftwareJobsOperationCompleted, userState)
    End Sub
    
    Private Sub OnResumeSoftwareJobsOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached.
        If (Not (Me.ResumeSoftwareJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results are carried; a handler checks Error and Cancelled to learn the outcome.
            RaiseEvent ResumeSoftwareJobsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SuspendSoftwareJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarejobsIds() As String)
        ' The request has the same shape as ResumeSoftwareJobs and differs only in operation name,
        ' including the stringElements item naming and the nillable array.
        Me.Invoke("SuspendSoftwareJobs", New Object() {sessionId, softwarejobsIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginSuspendSoftwareJobs(ByVal sessionId As String, ByVal softwarejobsIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking suspend; pair it with EndSuspendSoftwareJobs to see failures.
        Return Me.BeginInvoke("SuspendSoftwareJobs", New Object() {sessionId, softwarejobsIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSuspendSoftwareJobs(ByVal asyncResult As System.IAsyncResult)
        ' Waits for completion and rethrows any fault; there is nothing to unpack.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SuspendSoftwareJobsAsync(ByVal sessionId As String, ByVal softwarejobsIds() As String)
        ' Forwards with a Nothing userState.
        Me.SuspendSoftwareJobsAsync(sessionId, softwarejobsIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SuspendSoftwareJobsAsync(ByVal sessionId As String, ByVal softwarejobsIds() As String, ByVal userState As Object)
        ' The suspend completion delegate is created once and reused.
        If (Me.SuspendSoftwareJobsOperationCompleted Is Nothing) Then
            Me.SuspendSoftwareJobsOperationCompleted = AddressOf Me.OnSuspendSoftwareJobsOperationCompleted
        End If
        ' Sends the session and id array in the same order as the blocking form.
        Me.InvokeAsync("SuspendSoftwareJobs", New Object() {sessionId, softwarejobsIds}, Me.SuspendSoftwareJobsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSuspendSoftwareJobsOperationCompleted(ByVal arg As Object)
        ' The completion is dropped when the event has no subscriber.
        If (Not (Me.SuspendSoftwareJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and userState are passed on without results, because suspend
            ' returns none.
            RaiseEvent SuspendSoftwareJobsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CancelSoftwareJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarejobsIds() As String)
        ' The third job action uses the same request layout as resume and suspend: a session id
        ' plus an id array serialized as stringElements items.
        Me.Invoke("CancelSoftwareJobs", New Object() {sessionId, softwarejobsIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginCancelSoftwareJobs(ByVal sessionId As String, ByVal softwarejobsIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the cancel without blocking; EndCancelSoftwareJobs completes it.
        Return Me.BeginInvoke("CancelSoftwareJobs", New Object() {sessionId, softwarejobsIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCancelSoftwareJobs(ByVal asyncResult As System.IAsyncResult)
        ' Exists only to wait and surface errors.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CancelSoftwareJobsAsync(ByVal sessionId As String, ByVal softwarejobsIds() As String)
        ' Forwards with a Nothing userState.
        Me.CancelSoftwareJobsAsync(sessionId, softwarejobsIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CancelSoftwareJobsAsync(ByVal sessionId As String, ByVal softwarejobsIds() As String, ByVal userState As Object)
        ' Lazily caches the cancel completion delegate.
        If (Me.CancelSoftwareJobsOperationCompleted Is Nothing) Then
            Me.CancelSoftwareJobsOperationCompleted = AddressOf Me.OnCancelSoftwareJobsOperationCompleted
        End If
        ' The userState passed here identifies this particular cancel request on its completion
        ' event, and to the base class CancelAsync.
        Me.InvokeAsync("CancelSoftwareJobs", New Object() {sessionId, softwarejobsIds}, Me.CancelSoftwareJobsOperationCompleted, userState)
    End Sub
    
    Private Sub OnCancelSoftwareJobsOperationCompleted(ByVal arg As Object)
        ' A completion with no subscribed handler is not delivered.
        If (Not (Me.CancelSoftwareJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Result-less args, as for the other job actions.
            RaiseEvent CancelSoftwareJobsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateRecoverSoftwareJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderProperties As SoftwareJobOrderProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateRecoverSoftwareJobReturn", IsNullable:=true)> String
        ' The five values must follow the request's element order. The package procedure id is the
        ' only field this request carries beyond CreateRenewSoftwareJob's.
        Dim results() As Object = Me.Invoke("CreateRecoverSoftwareJob", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwarePackageProcedureId, softwareJobOrderProperties})
        ' The return value comes from the nillable CreateRecoverSoftwareJobReturn element, so it
        ' can be Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateRecoverSoftwareJob(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrderProperties As SoftwareJobOrderProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five request values as the blocking form, sent without waiting; the string is read
        ' through EndCreateRecoverSoftwareJob.
        Return Me.BeginInvoke("CreateRecoverSoftwareJob", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwarePackageProcedureId, softwareJobOrderProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateRecoverSoftwareJob(ByVal asyncResult As System.IAsyncResult) As String
        ' The string result is at index 0, and any fault is rethrown here rather than at the Begin
        ' call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateRecoverSoftwareJobAsync(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrderProperties As SoftwareJobOrderProperties)
        ' Forwards with a Nothing userState.
        Me.CreateRecoverSoftwareJobAsync(sessionId, softwareJobId, softwareJobContainerId, softwarePackageProcedureId, softwareJobOrderProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateRecoverSoftwareJobAsync(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwarePackageProcedureId As String, ByVal softwareJobOrderProperties As SoftwareJobOrderProperties, ByVal userState As Object)
        ' Caches this operation's completion delegate on first use.
        If (Me.CreateRecoverSoftwareJobOperationCompleted Is Nothing) Then
            Me.CreateRecoverSoftwareJobOperationCompleted = AddressOf Me.OnCreateRecoverSoftwareJobOperationCompleted
        End If
        ' The request array must keep the same order as the synchronous form for the response to
        ' match.
        Me.InvokeAsync("CreateRecoverSoftwareJob", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwarePackageProcedureId, softwareJobOrderProperties}, Me.CreateRecoverSoftwareJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateRecoverSoftwareJobOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the returned string and any error are not delivered.
        If (Not (Me.CreateRecoverSoftwareJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args wrap the Results array, whose first element is the returned string.
            RaiseEvent CreateRecoverSoftwareJobCompleted(Me, New CreateRecoverSoftwareJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateRenewSoftwareJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobOrderProperties As SoftwareJobOrderProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateRenewSoftwareJobReturn", IsNullable:=true)> String
        ' Four request values, the same as the recover request minus the package procedure id;
        ' their order must match the request element order.
        Dim results() As Object = Me.Invoke("CreateRenewSoftwareJob", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwareJobOrderProperties})
        ' The string comes from the nillable CreateRenewSoftwareJobReturn element and can be
        ' Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateRenewSoftwareJob(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwareJobOrderProperties As SoftwareJobOrderProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the renew request; EndCreateRenewSoftwareJob yields its string.
        Return Me.BeginInvoke("CreateRenewSoftwareJob", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwareJobOrderProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateRenewSoftwareJob(ByVal asyncResult As System.IAsyncResult) As String
        ' Index 0 holds the return value, and EndInvoke rethrows any fault from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateRenewSoftwareJobAsync(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwareJobOrderProperties As SoftwareJobOrderProperties)
        ' Forwards with a Nothing userState.
        Me.CreateRenewSoftwareJobAsync(sessionId, softwareJobId, softwareJobContainerId, softwareJobOrderProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateRenewSoftwareJobAsync(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobContainerId As String, ByVal softwareJobOrderProperties As SoftwareJobOrderProperties, ByVal userState As Object)
        ' The renew completion delegate is created once and reused for later calls.
        If (Me.CreateRenewSoftwareJobOperationCompleted Is Nothing) Then
            Me.CreateRenewSoftwareJobOperationCompleted = AddressOf Me.OnCreateRenewSoftwareJobOperationCompleted
        End If
        ' Sends the four values in the same order as the synchronous call.
        Me.InvokeAsync("CreateRenewSoftwareJob", New Object() {sessionId, softwareJobId, softwareJobContainerId, softwareJobOrderProperties}, Me.CreateRenewSoftwareJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateRenewSoftwareJobOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached to CreateRenewSoftwareJobCompleted.
        If (Not (Me.CreateRenewSoftwareJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array, with the returned string first, is wrapped with error,
            ' cancellation and userState for the handler.
            RaiseEvent CreateRenewSoftwareJobCompleted(Me, New CreateRenewSoftwareJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
