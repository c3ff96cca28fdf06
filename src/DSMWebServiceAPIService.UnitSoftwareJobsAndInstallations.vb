' Client proxy calls for a SOAP service that pages through software job and package installation
' records. An Open call sends a session id, a filter key (a package and unit group, or a unit) and
' a UnitSoftwareJobPropertiesRequired value, and returns a Long list handle and a total count
' through ByRef parameters. A Get call takes that Long handle and a count and returns an array of
' UnitSoftwareJobProperties, and a Close call takes the same handle. Each operation is offered in
' three forms, all running through the inherited SoapHttpClientProtocol: a blocking Invoke, a
' Begin/End pair built on IAsyncResult, and an event-based InvokeAsync. In the event-based form a
' per-operation delegate field is filled lazily and raises a matching Completed event. The
' sessionId is always the first request argument, and the order of each argument and result array
' must match the parameters declared on the synchronous method.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The empty first argument is the SOAPAction. Request and response use the same namespace,
    ''' with literal use and wrapped style, so the inputs are serialized as child elements of one
    ''' element named after the operation rather than as separate body parts.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub OpenSoftwarePackageInstallationList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackages As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackagesSpecified As Boolean)
        ' Only the four inputs go into the request array. The ByRef parameters receive no request
        ' values and are filled from the response, so adding or reordering an input here means
        ' changing the Begin and InvokeAsync arrays as well.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageInstallationList", New Object() {sessionId, softwarePackageId, unitGroupId, unitSoftwareJobPropertiesRequired})
        ' Invoke returns the response values in declaration order, so index 0 is the list handle
        ' and index 2 the total. If the service omits a value, the Nullable(Of Long) stays without
        ' a value instead of defaulting to 0.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified flags come from positions 1 and 3 of the same array. Shifting any index
        ' makes a Long-to-Boolean cast throw an InvalidCastException at run time.
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackages = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackagesSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' The arguments here must be the same as in the blocking call. No output is available yet; the
    ''' handle and total are delivered only by EndOpenSoftwarePackageInstallationList with the
    ''' IAsyncResult returned here.
    ''' </summary>
    Public Function BeginOpenSoftwarePackageInstallationList(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal unitGroupId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePackageInstallationList", New Object() {sessionId, softwarePackageId, unitGroupId, unitSoftwareJobPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' asyncResult must be the object returned by the matching Begin call. EndInvoke blocks until
    ''' the response arrives and rethrows any SOAP fault or transport error before the outputs are
    ''' assigned, so on failure none of the ByRef parameters is changed.
    ''' </summary>
    Public Sub EndOpenSoftwarePackageInstallationList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackages As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackagesSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The unpacking here must follow the same index layout as the blocking version: handle,
        ' its flag, total, its flag.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackages = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackagesSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so the completed event cannot tell this call apart from other
    ''' pending calls of the same operation.
    ''' </summary>
    Public Overloads Sub OpenSoftwarePackageInstallationListAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal unitGroupId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired)
        Me.OpenSoftwarePackageInstallationListAsync(sessionId, softwarePackageId, unitGroupId, unitSoftwareJobPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenSoftwarePackageInstallationListAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal unitGroupId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal userState As Object)
        ' The callback delegate is created on first use and stored in a field, so later calls
        ' reuse one delegate instead of allocating a new one each time.
        If (Me.OpenSoftwarePackageInstallationListOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageInstallationListOperationCompleted = AddressOf Me.OnOpenSoftwarePackageInstallationListOperationCompleted
        End If
        ' InvokeAsync returns immediately. When the response arrives it calls the cached delegate
        ' with an InvokeCompletedEventArgs, which carries results, error, cancellation flag and
        ' the userState passed in here.
        Me.InvokeAsync("OpenSoftwarePackageInstallationList", New Object() {sessionId, softwarePackageId, unitGroupId, unitSoftwareJobPropertiesRequired}, Me.OpenSoftwarePackageInstallationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' arg is always the InvokeCompletedEventArgs built by InvokeAsync. An error or cancellation
    ''' does not raise an exception here; it is passed on inside the event arguments for the handler
    ''' to check.
    ''' </summary>
    Private Sub OnOpenSoftwarePackageInstallationListOperationCompleted(ByVal arg As Object)
        ' The hidden backing field of the event is Nothing when no handler is attached. In that
        ' case the response is dropped quietly, so a caller must subscribe before starting the
        ' asynchronous call.
        If (Not (Me.OpenSoftwarePackageInstallationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw result array is passed whole to the operation-specific event arguments type,
            ' so its index layout must match the one used by the blocking and End methods.
            RaiseEvent OpenSoftwarePackageInstallationListCompleted(Me, New OpenSoftwarePackageInstallationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The return value is serialized as a nullable array element named after the operation, with
    ''' each item element named unitSoftwareJobPropertiesArray and not nullable. A nil return
    ''' therefore comes back as Nothing rather than an empty array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetSoftwarePackageInstallations(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageInstallations As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("unitSoftwareJobPropertiesArray", IsNullable:=false),  _
        System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageInstallationsReturn", IsNullable:=true)> UnitSoftwareJobProperties()
        ' listHandle and the requested count are plain Longs without nullable attributes, so they
        ' are always sent. A caller holding a Nullable(Of Long) handle from the Open call must
        ' check HasValue and unwrap it before calling here.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageInstallations", New Object() {sessionId, listHandle, noOfSoftwarePackageInstallations})
        ' A function has no ByRef outputs, so the deserialized array is the only response value
        ' and sits at index 0.
        Return CType(results(0),UnitSoftwareJobProperties())
    End Function
    
    ''' <summary>
    ''' The arguments match the blocking call. The array is returned by
    ''' EndGetSoftwarePackageInstallations.
    ''' </summary>
    Public Function BeginGetSoftwarePackageInstallations(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageInstallations As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetSoftwarePackageInstallations", New Object() {sessionId, listHandle, noOfSoftwarePackageInstallations}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any fault from the call. It yields the same array or Nothing that the blocking form
    ''' would have returned.
    ''' </summary>
    Public Function EndGetSoftwarePackageInstallations(ByVal asyncResult As System.IAsyncResult) As UnitSoftwareJobProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UnitSoftwareJobProperties())
    End Function
    
    ''' <summary>
    ''' Delegates with a Nothing userState, which makes this form suitable only when just one such
    ''' fetch is pending.
    ''' </summary>
    Public Overloads Sub GetSoftwarePackageInstallationsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageInstallations As Long)
        Me.GetSoftwarePackageInstallationsAsync(sessionId, listHandle, noOfSoftwarePackageInstallations, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageInstallationsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageInstallations As Long, ByVal userState As Object)
        ' The same lazy caching of the callback delegate is used here, in a field separate from
        ' the Open operation's field so their completions never mix.
        If (Me.GetSoftwarePackageInstallationsOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageInstallationsOperationCompleted = AddressOf Me.OnGetSoftwarePackageInstallationsOperationCompleted
        End If
        Me.InvokeAsync("GetSoftwarePackageInstallations", New Object() {sessionId, listHandle, noOfSoftwarePackageInstallations}, Me.GetSoftwarePackageInstallationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler receives the result array unchanged. The array is at index 0, or the call's
    ''' error in the Error property.
    ''' </summary>
    Private Sub OnGetSoftwarePackageInstallationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageInstallationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageInstallationsCompleted(Me, New GetSoftwarePackageInstallationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The settings match the other operations. The call returns nothing, so only a fault signals
    ''' that closing the handle failed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub CloseSoftwarePackageInstallationList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The response array from Invoke is discarded, because the operation declares no output
        ' values.
        Me.Invoke("CloseSoftwarePackageInstallationList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' The request is the same as the blocking close. Completion is confirmed only by
    ''' EndCloseSoftwarePackageInstallationList.
    ''' </summary>
    Public Function BeginCloseSoftwarePackageInstallationList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwarePackageInstallationList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Called only to wait for completion and surface any fault; it has no outputs.
    ''' </summary>
    Public Sub EndCloseSoftwarePackageInstallationList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageInstallationListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwarePackageInstallationListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Closing is asynchronous, so a caller that reuses or discards the handle should wait for the
    ''' completed event and check its Error.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePackageInstallationListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePackageInstallationListOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageInstallationListOperationCompleted = AddressOf Me.OnCloseSoftwarePackageInstallationListOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwarePackageInstallationList", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageInstallationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' No results are expected, so the plain AsyncCompletedEventArgs is used and invokeArgs.Results
    ''' is ignored.
    ''' </summary>
    Private Sub OnCloseSoftwarePackageInstallationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePackageInstallationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CloseSoftwarePackageInstallationListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same open pattern, but the filter is a single unitId instead of a package and a unit group.
    ''' The output layout is again handle, flag, total, flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub OpenUnitUnitSoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitSoftwareJobs As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUnitSoftwareJobsSpecified As Boolean)
        ' The three inputs here are fewer than the package variant's four, so this array must stay
        ' in step with the three-element arrays in the Begin and InvokeAsync forms below.
        Dim results() As Object = Me.Invoke("OpenUnitUnitSoftwareJobList", New Object() {sessionId, unitId, unitSoftwareJobPropertiesRequired})
        ' Same mapping as the other Open calls: index 0 handle and index 2 total, both Nullable(Of
        ' Long) and without a value when the response omits them.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitSoftwareJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitSoftwareJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' The outputs are collected by EndOpenUnitUnitSoftwareJobList with this IAsyncResult.
    ''' </summary>
    Public Function BeginOpenUnitUnitSoftwareJobList(ByVal sessionId As String, ByVal unitId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenUnitUnitSoftwareJobList", New Object() {sessionId, unitId, unitSoftwareJobPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Uses the same index layout as the blocking call, and any fault is thrown before any ByRef
    ''' output is set.
    ''' </summary>
    Public Sub EndOpenUnitUnitSoftwareJobList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUnitSoftwareJobs As System.Nullable(Of Long), ByRef totalNoOfUnitSoftwareJobsSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitSoftwareJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitSoftwareJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Overloads Sub OpenUnitUnitSoftwareJobListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired)
        Me.OpenUnitUnitSoftwareJobListAsync(sessionId, unitId, unitSoftwareJobPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Has its own cached delegate field, so completions of this operation raise only
    ''' OpenUnitUnitSoftwareJobListCompleted.
    ''' </summary>
    Public Overloads Sub OpenUnitUnitSoftwareJobListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal userState As Object)
        If (Me.OpenUnitUnitSoftwareJobListOperationCompleted Is Nothing) Then
            Me.OpenUnitUnitSoftwareJobListOperationCompleted = AddressOf Me.OnOpenUnitUnitSoftwareJobListOperationCompleted
        End If
        Me.InvokeAsync("OpenUnitUnitSoftwareJobList", New Object() {sessionId, unitId, unitSoftwareJobPropertiesRequired}, Me.OpenUnitUnitSoftwareJobListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Drops the response when no handler is subscribed, the same as the other completion
    ''' callbacks.
    ''' </summary>
    Private Sub OnOpenUnitUnitSoftwareJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenUnitUnitSoftwareJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenUnitUnitSoftwareJobListCompleted(Me, New OpenUnitUnitSoftwareJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Serialization is the same as for package installations despite the different attribute
    ''' order: a nullable wrapper element named after the operation, with non-nullable
    ''' unitSoftwareJobPropertiesArray items. The result can therefore be Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetUnitUnitSoftwareJobs(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareJobs As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitUnitSoftwareJobsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitSoftwareJobPropertiesArray", IsNullable:=false)> UnitSoftwareJobProperties()
        ' The handle must be one obtained from OpenUnitUnitSoftwareJobList on the same session,
        ' passed here as a plain Long.
        Dim results() As Object = Me.Invoke("GetUnitUnitSoftwareJobs", New Object() {sessionId, listHandle, noOfUnitSoftwareJobs})
        ' The only response value is the item array at index 0.
        Return CType(results(0),UnitSoftwareJobProperties())
    End Function
    
    Public Function BeginGetUnitUnitSoftwareJobs(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareJobs As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUnitUnitSoftwareJobs", New Object() {sessionId, listHandle, noOfUnitSoftwareJobs}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns what the blocking form would, after rethrowing any fault from the asynchronous call.
    ''' </summary>
    Public Function EndGetUnitUnitSoftwareJobs(ByVal asyncResult As System.IAsyncResult) As UnitSoftwareJobProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UnitSoftwareJobProperties())
    End Function
    
    Public Overloads Sub GetUnitUnitSoftwareJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareJobs As Long)
        Me.GetUnitUnitSoftwareJobsAsync(sessionId, listHandle, noOfUnitSoftwareJobs, Nothing)
    End Sub
    
    ''' <summary>
    ''' A distinct userState per call lets the completed event handler match each response to the
    ''' request that started it.
    ''' </summary>
    Public Overloads Sub GetUnitUnitSoftwareJobsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitSoftwareJobs As Long, ByVal userState As Object)
        If (Me.GetUnitUnitSoftwareJobsOperationCompleted Is Nothing) Then
            Me.GetUnitUnitSoftwareJobsOperationCompleted = AddressOf Me.OnGetUnitUnitSoftwareJobsOperationCompleted
        End If
        Me.InvokeAsync("GetUnitUnitSoftwareJobs", New Object() {sessionId, listHandle, noOfUnitSoftwareJobs}, Me.GetUnitUnitSoftwareJobsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the raw results and any error in GetUnitUnitSoftwareJobsCompletedEventArgs; nothing
    ''' is thrown here.
    ''' </summary>
    Private Sub OnGetUnitUnitSoftwareJobsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUnitUnitSoftwareJobsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUnitUnitSoftwareJobsCompleted(Me, New GetUnitUnitSoftwareJobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Ends the unit job list identified by listHandle. Success is shown only by the absence of a
    ''' fault.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub CloseUnitUnitSoftwareJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The response array is discarded, since the operation declares no outputs.
        Me.Invoke("CloseUnitUnitSoftwareJobList", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseUnitUnitSoftwareJobList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseUnitUnitSoftwareJobList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the close completes and rethrows any fault.
    ''' </summary>
    Public Sub EndCloseUnitUnitSoftwareJobList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseUnitUnitSoftwareJobListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseUnitUnitSoftwareJobListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches its completion delegate in its own field on first use, the same as every other
    ''' event-based form.
    ''' </summary>
    Public Overloads Sub CloseUnitUnitSoftwareJobListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseUnitUnitSoftwareJobListOperationCompleted Is Nothing) Then
            Me.CloseUnitUnitSoftwareJobListOperationCompleted = AddressOf Me.OnCloseUnitUnitSoftwareJobListOperationCompleted
        End If
        Me.InvokeAsync("CloseUnitUnitSoftwareJobList", New Object() {sessionId, listHandle}, Me.CloseUnitUnitSoftwareJobListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Uses the plain AsyncCompletedEventArgs because a close yields no results.
    ''' </summary>
    Private Sub OnCloseUnitUnitSoftwareJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseUnitUnitSoftwareJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CloseUnitUnitSoftwareJobListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same open pattern keyed by unitId. The second output counts installation jobs instead of all
    ''' unit software jobs, while the handle and flag positions stay the same.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.co"& _ 
        "m/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub OpenUnitUnitSoftwareInstallationJobList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitSoftwareInstallationJobs As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitSoftwareInstallationJobsSpecified As Boolean)
        ' Sends three inputs, the same as the other unit-keyed open, so the Begin and InvokeAsync
        ' forms must send the same three in the same order.
        Dim results() As Object = Me.Invoke("OpenUnitUnitSoftwareInstallationJobList", New Object() {sessionId, unitId, unitSoftwareJobPropertiesRequired})
        ' Index 0 holds the handle and index 2 the installation job total, each with its Specified
        ' flag at the next index.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitSoftwareInstallationJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitSoftwareInstallationJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' The handle and total are read by EndOpenUnitUnitSoftwareInstallationJobList with the
    ''' IAsyncResult returned here.
    ''' </summary>
    Public Function BeginOpenUnitUnitSoftwareInstallationJobList(ByVal sessionId As String, ByVal unitId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenUnitUnitSoftwareInstallationJobList", New Object() {sessionId, unitId, unitSoftwareJobPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Any fault is thrown before the outputs are assigned. Unpacking follows the same four-slot
    ''' layout as the blocking call.
    ''' </summary>
    Public Sub EndOpenUnitUnitSoftwareInstallationJobList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUnitSoftwareInstallationJobs As System.Nullable(Of Long), ByRef totalNoOfUnitSoftwareInstallationJobsSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitSoftwareInstallationJobs = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitSoftwareInstallationJobsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, which leaves the completed event unable to tell concurrent
    ''' calls of this operation apart.
    ''' </summary>
    Public Overloads Sub OpenUnitUnitSoftwareInstallationJobListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired)
        Me.OpenUnitUnitSoftwareInstallationJobListAsync(sessionId, unitId, unitSoftwareJobPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenUnitUnitSoftwareInstallationJobListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitSoftwareJobPropertiesRequired As UnitSoftwareJobPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created once and stored for reuse, so every call of this
        ' operation shares the same callback.
        If (Me.OpenUnitUnitSoftwareInstallationJobListOperationCompleted Is Nothing) Then
            Me.OpenUnitUnitSoftwareInstallationJobListOperationCompleted = AddressOf Me.OnOpenUnitUnitSoftwareInstallationJobListOperationCompleted
        End If
        ' Starts the call without blocking. The cached callback fires when the response arrives
        ' and receives the results, any error, the cancellation flag and the userState.
        Me.InvokeAsync("OpenUnitUnitSoftwareInstallationJobList", New Object() {sessionId, unitId, unitSoftwareJobPropertiesRequired}, Me.OpenUnitUnitSoftwareInstallationJobListOperationCompleted, userState)
    End Sub
    
End Class
