' Client-side SOAP calls for software jobs, built on SoapHttpClientProtocol, with each operation
' offered three ways: a blocking call, a Begin/End pair over IAsyncResult, and XxxAsync overloads
' that report through a Completed event via a private OnXxxOperationCompleted callback. Two list
' operations share one shape. An Open call returns a list handle and a total count, Get calls take
' that handle plus a batch size, and Close takes the handle again, so the handle from Open must be
' carried through to the matching Get and Close. GetSoftwareJob and SetSoftwareJob work on one job
' directly without a list. The OperationCompleted delegate fields are created lazily and shared by
' every async call of the same operation on an instance.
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
    ''' Document/literal wrapped style: the arguments travel as child elements of one wrapper
    ''' element named after the method, in one namespace for request and response, and the empty
    ''' first argument sends an empty SOAPAction. The same attribute set is repeated on each
    ''' synchronous operation below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwareJobUnitSoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitSoftwareJobs As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUnitSoftwareJobsSpecified As Boolean)
        ' Invoke blocks until the HTTP response arrives and throws a SoapException when the server
        ' returns a fault, so on failure none of the ByRef outputs are assigned. Only the three
        ' inputs are sent; the ByRef parameters are read from the response only.
        Dim results() As Object = Me.Invoke("OpenSoftwareJobUnitSoftwareJobList", New Object() {sessionId, softwareJobId, unitSoftwareJobPropertiesRequired})
        ' The results array holds the response's out values in parameter order: handle, its flag,
        ' count, its flag. A nil handle casts to a Nullable with no value rather than throwing.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' XmlIgnore keeps the Specified flags out of the XML; they follow the XmlSerializer
        ' convention of telling whether the paired element was present, so check
        ' OpenListHandleSpecified before trusting OpenListHandle. If the slot holds Nothing, CType
        ' to Boolean gives False.
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitSoftwareJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitSoftwareJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Sends the same request without blocking and returns at once. The callback runs when the
    ''' response arrives, and asyncState comes back through the IAsyncResult, which must then be
    ''' passed to EndOpenSoftwareJobUnitSoftwareJobList to collect the handle and count.
    ''' </summary>
    Public Function BeginOpenSoftwareJobUnitSoftwareJobList(ByVal sessionId As String, ByVal softwareJobId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwareJobUnitSoftwareJobList", New Object() {sessionId, softwareJobId, unitSoftwareJobPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Sub EndOpenSoftwareJobUnitSoftwareJobList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUnitSoftwareJobs As System.Nullable(Of Long), ByRef totalNoOfUnitSoftwareJobsSpecified As Boolean)
        ' EndInvoke waits if the call has not finished and rethrows any fault or transport error
        ' from the request. The out values are then unpacked in the same four-slot order as the
        ' synchronous version.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitSoftwareJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitSoftwareJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, which lets several of these calls be pending at once without
    ''' distinct state objects.
    ''' </summary>
    Public Overloads Sub OpenSoftwareJobUnitSoftwareJobListAsync(ByVal sessionId As String, ByVal softwareJobId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired)
        Me.OpenSoftwareJobUnitSoftwareJobListAsync(sessionId, softwareJobId, unitSoftwareJobPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns immediately and reports through the OpenSoftwareJobUnitSoftwareJobListCompleted
    ''' event. A non-Nothing userState must differ from that of every call still pending on this
    ''' instance, because InvokeAsync uses it to identify the operation and rejects a duplicate with
    ''' an ArgumentException.
    ''' </summary>
    Public Overloads Sub OpenSoftwareJobUnitSoftwareJobListAsync(ByVal sessionId As String, ByVal softwareJobId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is built on first use and reused by every later call of this
        ' operation on this instance.
        If (Me.OpenSoftwareJobUnitSoftwareJobListOperationCompleted Is Nothing) Then
            Me.OpenSoftwareJobUnitSoftwareJobListOperationCompleted = AddressOf Me.OnOpenSoftwareJobUnitSoftwareJobListOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so when started from a UI
        ' thread the callback, and therefore the Completed event, runs back on that thread.
        Me.InvokeAsync("OpenSoftwareJobUnitSoftwareJobList", New Object() {sessionId, softwareJobId, unitSoftwareJobPropertiesRequired}, Me.OpenSoftwareJobUnitSoftwareJobListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs that InvokeAsync passes as a plain Object and turns it
    ''' into the operation-specific event arguments.
    ''' </summary>
    Private Sub OnOpenSoftwareJobUnitSoftwareJobListOperationCompleted(ByVal arg As Object)
        ' VB exposes an event's hidden backing delegate as the field with the Event suffix.
        ' Testing it skips building event arguments when nobody has subscribed.
        If (Not (Me.OpenSoftwareJobUnitSoftwareJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler should
            ' check Error and Cancelled before reading the handle or count.
            RaiseEvent OpenSoftwareJobUnitSoftwareJobListCompleted(Me, New OpenSoftwareJobUnitSoftwareJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches a batch of unit records from a list whose handle came from
    ''' OpenSoftwareJobUnitSoftwareJobList. The return binds to a nullable
    ''' GetSoftwareJobUnitSoftwareJobsReturn array whose items are unitSoftwareJobPropertiesArray
    ''' elements that may not be nil. listHandle and noOfSoftwareJobUnits are value types and are
    ''' always serialized.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobUnitSoftwareJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobUnits As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwareJobUnitSoftwareJobsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitSoftwareJobPropertiesArray", IsNullable:=false)> UnitSoftwareJobProperties()
        ' The request element names come from the parameter names because the attributes give no
        ' explicit name. Renaming a parameter therefore changes the wire format.
        Dim results() As Object = Me.Invoke("GetSoftwareJobUnitSoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobUnits})
        ' The slot is Nothing when the response carries a nil return array, so callers must handle
        ' Nothing as well as an empty array.
        Return CType(results(0),UnitSoftwareJobProperties())
    End Function
    
    ''' <summary>
    ''' Non-blocking form of GetSoftwareJobUnitSoftwareJobs. Finish it with
    ''' EndGetSoftwareJobUnitSoftwareJobs using the returned IAsyncResult.
    ''' </summary>
    Public Function BeginGetSoftwareJobUnitSoftwareJobs(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobUnits As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwareJobUnitSoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobUnits}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the request started by the Begin call completes, rethrows any failure, and
    ''' casts the first result slot to the record array.
    ''' </summary>
    Public Function EndGetSoftwareJobUnitSoftwareJobs(ByVal asyncResult As System.IAsyncResult) As UnitSoftwareJobProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UnitSoftwareJobProperties())
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so overlapping calls are allowed.
    ''' </summary>
    Public Overloads Sub GetSoftwareJobUnitSoftwareJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobUnits As Long)
        Me.GetSoftwareJobUnitSoftwareJobsAsync(sessionId, listHandle, noOfSoftwareJobUnits, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion arrives through GetSoftwareJobUnitSoftwareJobsCompleted. A non-Nothing userState
    ''' must be unique among pending calls on this instance.
    ''' </summary>
    Public Overloads Sub GetSoftwareJobUnitSoftwareJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobUnits As Long, ByVal userState As Object)
        If (Me.GetSoftwareJobUnitSoftwareJobsOperationCompleted Is Nothing) Then
            Me.GetSoftwareJobUnitSoftwareJobsOperationCompleted = AddressOf Me.OnGetSoftwareJobUnitSoftwareJobsOperationCompleted
        End If
        ' The arguments are boxed into the array here, so the handle and count are fixed at call
        ' time even if the caller's variables change later.
        Me.InvokeAsync("GetSoftwareJobUnitSoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobUnits}, Me.GetSoftwareJobUnitSoftwareJobsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the raw Object array into typed event arguments, so subscribers get the record array
    ''' without casting.
    ''' </summary>
    Private Sub OnGetSoftwareJobUnitSoftwareJobsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobUnitSoftwareJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel alongside Results, and a failed call leaves no usable
            ' array.
            RaiseEvent GetSoftwareJobUnitSoftwareJobsCompleted(Me, New GetSoftwareJobUnitSoftwareJobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases the list identified by listHandle. No return or out values exist, so Invoke's
    ''' result array is discarded.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwareJobUnitSoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' A fault still throws here, which is the only way a failed close reaches the caller.
        Me.Invoke("CloseSoftwareJobUnitSoftwareJobList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Non-blocking close. EndCloseSoftwareJobUnitSoftwareJobList must still be called to observe
    ''' any error.
    ''' </summary>
    Public Function BeginCloseSoftwareJobUnitSoftwareJobList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwareJobUnitSoftwareJobList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' No results to unpack: this only waits for completion and rethrows any failure.
    ''' </summary>
    Public Sub EndCloseSoftwareJobUnitSoftwareJobList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub CloseSoftwareJobUnitSoftwareJobListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwareJobUnitSoftwareJobListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion is reported through CloseSoftwareJobUnitSoftwareJobListCompleted, with the same
    ''' unique-userState rule for overlapping calls.
    ''' </summary>
    Public Overloads Sub CloseSoftwareJobUnitSoftwareJobListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwareJobUnitSoftwareJobListOperationCompleted Is Nothing) Then
            Me.CloseSoftwareJobUnitSoftwareJobListOperationCompleted = AddressOf Me.OnCloseSoftwareJobUnitSoftwareJobListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwareJobUnitSoftwareJobList", New Object() {sessionId, listHandle}, Me.CloseSoftwareJobUnitSoftwareJobListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised on the synchronization context captured when CloseSoftwareJobUnitSoftwareJobListAsync
    ''' was called.
    ''' </summary>
    Private Sub OnCloseSoftwareJobUnitSoftwareJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwareJobUnitSoftwareJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A close has no result payload, so plain AsyncCompletedEventArgs, carrying only
            ' error, cancellation and user state, is raised instead of a typed class.
            RaiseEvent CloseSoftwareJobUnitSoftwareJobListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a list over software jobs in general rather than over one job's units. It takes no
    ''' softwareJobId, and the count returns as totalNoOfSoftwareJobs. The handle it yields is what
    ''' GetSoftwareJobs and CloseSoftwareJobList take.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobs As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfSoftwareJobsSpecified As Boolean)
        ' IsNullable on softwareJobPropertiesRequired means passing Nothing sends an explicit nil
        ' element rather than omitting the element.
        Dim results() As Object = Me.Invoke("OpenSoftwareJobList", New Object() {sessionId, softwareJobPropertiesRequired})
        ' Same four-slot unpacking as the unit list. Slots 1 and 3 tell whether slots 0 and 2 were
        ' present in the response.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Non-blocking start of OpenSoftwareJobList. The IAsyncResult it returns must go to
    ''' EndOpenSoftwareJobList.
    ''' </summary>
    Public Function BeginOpenSoftwareJobList(ByVal sessionId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwareJobList", New Object() {sessionId, softwareJobPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Calling this with an IAsyncResult from a different Begin method gives a mismatched results
    ''' array, and the casts below would then fail.
    ''' </summary>
    Public Sub EndOpenSoftwareJobList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwareJobs As System.Nullable(Of Long), ByRef totalNoOfSoftwareJobsSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub OpenSoftwareJobListAsync(ByVal sessionId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired)
        Me.OpenSoftwareJobListAsync(sessionId, softwareJobPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports through OpenSoftwareJobListCompleted. A reused non-Nothing userState on a pending
    ''' call is rejected.
    ''' </summary>
    Public Overloads Sub OpenSoftwareJobListAsync(ByVal sessionId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal userState As Object)
        If (Me.OpenSoftwareJobListOperationCompleted Is Nothing) Then
            Me.OpenSoftwareJobListOperationCompleted = AddressOf Me.OnOpenSoftwareJobListOperationCompleted
        End If
        Me.InvokeAsync("OpenSoftwareJobList", New Object() {sessionId, softwareJobPropertiesRequired}, Me.OpenSoftwareJobListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Skips building event arguments when no handler is attached to OpenSoftwareJobListCompleted.
    ''' </summary>
    Private Sub OnOpenSoftwareJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwareJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the whole results array, so the handle, count and their flags
            ' stay in the same slot order as the synchronous call.
            RaiseEvent OpenSoftwareJobListCompleted(Me, New OpenSoftwareJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads the next batch from a list opened by OpenSoftwareJobList. The return is a nullable
    ''' GetSoftwareJobsReturn array of softwareJobPropertiesArray items, and noOfSoftwareJobs is the
    ''' batch size requested.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwareJobsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobPropertiesArray", IsNullable:=false)> SoftwareJobProperties()
        Dim results() As Object = Me.Invoke("GetSoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobs})
        ' Nothing when the response array is nil, so test for Nothing before looping over the
        ' records.
        Return CType(results(0),SoftwareJobProperties())
    End Function
    
    ''' <summary>
    ''' Non-blocking form of GetSoftwareJobs. The handle and batch size are captured into the
    ''' argument array immediately.
    ''' </summary>
    Public Function BeginGetSoftwareJobs(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobs}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any fault from the request, then casts the first result slot to the record array.
    ''' </summary>
    Public Function EndGetSoftwareJobs(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwareJobProperties())
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetSoftwareJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long)
        Me.GetSoftwareJobsAsync(sessionId, listHandle, noOfSoftwareJobs, Nothing)
    End Sub
    
    ''' <summary>
    ''' Completion arrives through GetSoftwareJobsCompleted. Overlapping calls need distinct or
    ''' Nothing userState values.
    ''' </summary>
    Public Overloads Sub GetSoftwareJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobs As Long, ByVal userState As Object)
        If (Me.GetSoftwareJobsOperationCompleted Is Nothing) Then
            Me.GetSoftwareJobsOperationCompleted = AddressOf Me.OnGetSoftwareJobsOperationCompleted
        End If
        Me.InvokeAsync("GetSoftwareJobs", New Object() {sessionId, listHandle, noOfSoftwareJobs}, Me.GetSoftwareJobsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the raw callback argument into GetSoftwareJobsCompletedEventArgs, and only when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnGetSoftwareJobsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwareJobsCompleted(Me, New GetSoftwareJobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases a list opened by OpenSoftwareJobList. Pass the same handle that GetSoftwareJobs was
    ''' using.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The result array is ignored. Success shows only as the absence of an exception.
        Me.Invoke("CloseSoftwareJobList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Non-blocking close. Finish with EndCloseSoftwareJobList to see any error.
    ''' </summary>
    Public Function BeginCloseSoftwareJobList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwareJobList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the close and rethrows any failure. There is nothing to return.
    ''' </summary>
    Public Sub EndCloseSoftwareJobList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub CloseSoftwareJobListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwareJobListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports through CloseSoftwareJobListCompleted, with the same unique-userState rule for
    ''' overlapping calls.
    ''' </summary>
    Public Overloads Sub CloseSoftwareJobListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwareJobListOperationCompleted Is Nothing) Then
            Me.CloseSoftwareJobListOperationCompleted = AddressOf Me.OnCloseSoftwareJobListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwareJobList", New Object() {sessionId, listHandle}, Me.CloseSoftwareJobListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised on the synchronization context captured when CloseSoftwareJobListAsync started.
    ''' </summary>
    Private Sub OnCloseSoftwareJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwareJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A close has no payload, so plain AsyncCompletedEventArgs is used rather than a typed
            ' class.
            RaiseEvent CloseSoftwareJobListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches one job by softwareJobId in a single round trip without opening a list. It takes the
    ''' same SoftwareJobPropertiesRequired type as OpenSoftwareJobList, and the return binds to a
    ''' nullable GetSoftwareJobReturn element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwareJobReturn", IsNullable:=true)> SoftwareJobProperties
        Dim results() As Object = Me.Invoke("GetSoftwareJob", New Object() {sessionId, softwareJobId, softwareJobPropertiesRequired})
        ' A nil GetSoftwareJobReturn comes back as Nothing rather than an exception, so check the
        ' result before using it.
        Return CType(results(0),SoftwareJobProperties)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of GetSoftwareJob. Pass the returned IAsyncResult to EndGetSoftwareJob.
    ''' </summary>
    Public Function BeginGetSoftwareJob(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwareJob", New Object() {sessionId, softwareJobId, softwareJobPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any fault from the request, then casts the single result slot to
    ''' SoftwareJobProperties, which may be Nothing.
    ''' </summary>
    Public Function EndGetSoftwareJob(ByVal asyncResult As System.IAsyncResult) As SoftwareJobProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwareJobProperties)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetSoftwareJobAsync(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired)
        Me.GetSoftwareJobAsync(sessionId, softwareJobId, softwareJobPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports through GetSoftwareJobCompleted. A non-Nothing userState must be unique among
    ''' pending calls on this instance.
    ''' </summary>
    Public Overloads Sub GetSoftwareJobAsync(ByVal sessionId As String, ByVal softwareJobId As String, ByVal softwareJobPropertiesRequired As SoftwareJobPropertiesRequired, ByVal userState As Object)
        If (Me.GetSoftwareJobOperationCompleted Is Nothing) Then
            Me.GetSoftwareJobOperationCompleted = AddressOf Me.OnGetSoftwareJobOperationCompleted
        End If
        Me.InvokeAsync("GetSoftwareJob", New Object() {sessionId, softwareJobId, softwareJobPropertiesRequired}, Me.GetSoftwareJobOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds GetSoftwareJobCompletedEventArgs only when GetSoftwareJobCompleted has subscribers.
    ''' </summary>
    Private Sub OnGetSoftwareJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler should check Error and Cancelled before reading the job from these
            ' arguments.
            RaiseEvent GetSoftwareJobCompleted(Me, New GetSoftwareJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a SetSoftwareJobProperties object to the server in one request. Nothing is returned,
    ''' so a caller learns of failure only through an exception.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwareJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwareJobProperties As SetSoftwareJobProperties)
        ' With IsNullable set, passing Nothing for setSoftwareJobProperties sends an explicit nil
        ' element rather than omitting it.
        Me.Invoke("SetSoftwareJob", New Object() {sessionId, setSoftwareJobProperties})
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of SetSoftwareJob. EndSetSoftwareJob must be called to observe any fault.
    ''' </summary>
    Public Function BeginSetSoftwareJob(ByVal sessionId As String, ByVal setSoftwareJobProperties As SetSoftwareJobProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetSoftwareJob", New Object() {sessionId, setSoftwareJobProperties}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for completion and rethrows any failure. There are no results to unpack.
    ''' </summary>
    Public Sub EndSetSoftwareJob(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetSoftwareJobAsync(ByVal sessionId As String, ByVal setSoftwareJobProperties As SetSoftwareJobProperties)
        Me.SetSoftwareJobAsync(sessionId, setSoftwareJobProperties, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns immediately. The completion delegate is created once and reused, as for the other
    ''' operations.
    ''' </summary>
    Public Overloads Sub SetSoftwareJobAsync(ByVal sessionId As String, ByVal setSoftwareJobProperties As SetSoftwareJobProperties, ByVal userState As Object)
        If (Me.SetSoftwareJobOperationCompleted Is Nothing) Then
            Me.SetSoftwareJobOperationCompleted = AddressOf Me.OnSetSoftwareJobOperationCompleted
        End If
        ' InvokeAsync hands the completion to the delegate in SetSoftwareJobOperationCompleted on
        ' the synchronization context captured here. A non-Nothing userState must not match that
        ' of another call still pending on this instance.
        Me.InvokeAsync("SetSoftwareJob", New Object() {sessionId, setSoftwareJobProperties}, Me.SetSoftwareJobOperationCompleted, userState)
    End Sub
    
End Class
