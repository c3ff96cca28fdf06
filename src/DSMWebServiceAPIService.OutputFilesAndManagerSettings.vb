' Exposes a set of remote SOAP operations as client methods on DSMWebServiceAPIService, covering
' alerts, software job output files, manager time and configuration, software group links and
' package procedures. Each operation is reachable three ways: a blocking call through Invoke, a
' Begin/End pair built on IAsyncResult, and an event-based Async overload that calls InvokeAsync
' and later raises a Completed event. Arguments go out as an Object array whose order must match
' the parameter order of the attributed blocking method, because the serializer maps them by
' position. Results come back as an Object array: index 0 holds the return value and later indexes
' hold ByRef out values. The event path shares one lazily created callback delegate per operation,
' kept in a field so that repeated calls reuse it.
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
    Public Overloads Sub UpdateAlertsAsync(ByVal sessionId As String, ByVal alertIds() As String, ByVal alertProperties As UpdateAlertsProperties, ByVal userState As Object)
        ' The completion delegate is created on the first async call and cached in the field.
        ' Later calls reuse the same SendOrPostCallback instead of building a new one each time.
        If (Me.UpdateAlertsOperationCompleted Is Nothing) Then
            Me.UpdateAlertsOperationCompleted = AddressOf Me.OnUpdateAlertsOperationCompleted
        End If
        ' InvokeAsync returns at once. When the call finishes, the protocol hands an
        ' InvokeCompletedEventArgs to the cached callback through the AsyncOperation it captured,
        ' so handlers run on the caller's synchronization context, such as a UI thread. userState
        ' flows through unchanged so callers can tell overlapping calls apart.
        Me.InvokeAsync("UpdateAlerts", New Object() {sessionId, alertIds, alertProperties}, Me.UpdateAlertsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback target for every UpdateAlertsAsync call. It turns the protocol's completion data
    ''' into the event the caller subscribed to.
    ''' </summary>
    Private Sub OnUpdateAlertsOperationCompleted(ByVal arg As Object)
        ' VB keeps the subscriber list in the hidden UpdateAlertsCompletedEvent field. Testing it
        ' first skips building event args when nobody is listening.
        If (Not (Me.UpdateAlertsCompletedEvent) Is Nothing) Then
            ' The argument is typed Object only because of the SendOrPostCallback signature. The
            ' protocol always passes InvokeCompletedEventArgs here, so the cast cannot fail on
            ' this path.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UpdateAlerts returns nothing, so plain AsyncCompletedEventArgs carry only the error,
            ' the cancellation flag and the caller's state. A SOAP fault or transport failure
            ' arrives in Error instead of being thrown.
            RaiseEvent UpdateAlertsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteAllAlerts(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal alertState As System.Nullable(Of ALERTSTATE), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal alertStateSpecified As Boolean)
        ' alertStateSpecified is marked XmlIgnore, so it is not written as an element of its own.
        ' Under the XmlSerializer Specified convention it decides whether alertState goes into the
        ' request. Passing False leaves alertState out even when it has a value.
        Me.Invoke("DeleteAllAlerts", New Object() {sessionId, alertState, alertStateSpecified})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteAllAlerts(ByVal sessionId As String, ByVal alertState As System.Nullable(Of ALERTSTATE), ByVal alertStateSpecified As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request and returns at once. The IAsyncResult must later be passed to
        ' EndDeleteAllAlerts to finish the call and surface any fault. The optional callback fires
        ' when the response arrives.
        Return Me.BeginInvoke("DeleteAllAlerts", New Object() {sessionId, alertState, alertStateSpecified}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteAllAlerts(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke blocks until the call completes if it has not already, then rethrows any
        ' failure from the call. This operation has no result, so nothing is read from the
        ' returned array.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteAllAlertsAsync(ByVal sessionId As String, ByVal alertState As System.Nullable(Of ALERTSTATE), ByVal alertStateSpecified As Boolean)
        ' Convenience overload that passes Nothing as userState. Completed handlers will then see
        ' a null UserState.
        Me.DeleteAllAlertsAsync(sessionId, alertState, alertStateSpecified, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteAllAlertsAsync(ByVal sessionId As String, ByVal alertState As System.Nullable(Of ALERTSTATE), ByVal alertStateSpecified As Boolean, ByVal userState As Object)
        ' Same lazy caching as the other async overloads, but with the delegate field specific to
        ' DeleteAllAlerts.
        If (Me.DeleteAllAlertsOperationCompleted Is Nothing) Then
            Me.DeleteAllAlertsOperationCompleted = AddressOf Me.OnDeleteAllAlertsOperationCompleted
        End If
        ' The three values sent here must stay in the same order as in the blocking
        ' DeleteAllAlerts, which includes the Specified flag.
        Me.InvokeAsync("DeleteAllAlerts", New Object() {sessionId, alertState, alertStateSpecified}, Me.DeleteAllAlertsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises DeleteAllAlertsCompleted once the async call ends. Errors and cancellation are
    ''' reported through the args and never thrown.
    ''' </summary>
    Private Sub OnDeleteAllAlertsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteAllAlertsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A void operation, so only error, cancellation and state are forwarded, exactly as
            ' with UpdateAlerts.
            RaiseEvent DeleteAllAlertsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobOutputFile(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitSoftwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef isCopiedFile As System.Nullable(Of Boolean), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef isCopiedFileSpecified As Boolean) As <System.Xml.Serialization.XmlElementAttribute("filePath", IsNullable:=true)> String
        ' Only sessionId and unitSoftwareJobId are sent. The two ByRef parameters are outputs
        ' filled from the response, so their incoming values are ignored.
        Dim results() As Object = Me.Invoke("GetSoftwareJobOutputFile", New Object() {sessionId, unitSoftwareJobId})
        ' Index 1 carries isCopiedFile. Converting Nothing to Nullable(Of Boolean) yields a
        ' Nullable with no value rather than False, so a missing or nil element stays
        ' distinguishable.
        isCopiedFile = CType(results(1),System.Nullable(Of Boolean))
        ' Index 2 is the Specified flag for isCopiedFile, set by the serializer from whether the
        ' response contained that element. Check this before trusting isCopiedFile.
        isCopiedFileSpecified = CType(results(2),Boolean)
        ' Index 0 is the filePath element. For a response with path P and isCopiedFile true, the
        ' array is {P, True, True}, giving return P, isCopiedFile True and isCopiedFileSpecified
        ' True.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobOutputFile(ByVal sessionId As String, ByVal unitSoftwareJobId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes no ByRef outputs. The copied-file flag and its Specified flag can
        ' only be read through EndGetSoftwareJobOutputFile.
        Return Me.BeginInvoke("GetSoftwareJobOutputFile", New Object() {sessionId, unitSoftwareJobId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobOutputFile(ByVal asyncResult As System.IAsyncResult, ByRef isCopiedFile As System.Nullable(Of Boolean), ByRef isCopiedFileSpecified As Boolean) As String
        ' Unpacks the same positional layout as the blocking call. If EndInvoke throws, neither
        ' ByRef output is assigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        isCopiedFile = CType(results(1),System.Nullable(Of Boolean))
        isCopiedFileSpecified = CType(results(2),Boolean)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobOutputFileAsync(ByVal sessionId As String, ByVal unitSoftwareJobId As String)
        ' Forwards with a null userState to the three-argument overload.
        Me.GetSoftwareJobOutputFileAsync(sessionId, unitSoftwareJobId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobOutputFileAsync(ByVal sessionId As String, ByVal unitSoftwareJobId As String, ByVal userState As Object)
        ' The cache field is specific to GetSoftwareJobOutputFile, so callbacks from different
        ' operations never mix.
        If (Me.GetSoftwareJobOutputFileOperationCompleted Is Nothing) Then
            Me.GetSoftwareJobOutputFileOperationCompleted = AddressOf Me.OnGetSoftwareJobOutputFileOperationCompleted
        End If
        ' Sends the same two inputs as the blocking call. The out values come back inside the
        ' Results array of the completion args.
        Me.InvokeAsync("GetSoftwareJobOutputFile", New Object() {sessionId, unitSoftwareJobId}, Me.GetSoftwareJobOutputFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetSoftwareJobOutputFileAsync.
    ''' </summary>
    Private Sub OnGetSoftwareJobOutputFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobOutputFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the void operations, the typed args receive the whole Results array, so the
            ' file path and both flags are passed through to handlers in the same positional
            ' layout.
            RaiseEvent GetSoftwareJobOutputFileCompleted(Me, New GetSoftwareJobOutputFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobOutputFile2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, ByVal unitType As Integer, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef isCopiedFile As System.Nullable(Of Boolean), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlIgnoreAttribute()> ByRef isCopiedFileSpecified As Boolean) As <System.Xml.Serialization.XmlElementAttribute("filePath", IsNullable:=true)> String
        ' Sends four inputs in declaration order. unitType is a non-nullable Integer without
        ' IsNullable, so it is always sent as a number, and 0 is sent when the caller passes 0.
        Dim results() As Object = Me.Invoke("GetSoftwareJobOutputFile2", New Object() {sessionId, softwareJobId, unitId, unitType})
        ' Same output layout as GetSoftwareJobOutputFile: index 1 is the nullable copied-file flag
        ' and index 2 is its Specified flag.
        isCopiedFile = CType(results(1),System.Nullable(Of Boolean))
        isCopiedFileSpecified = CType(results(2),Boolean)
        ' Index 0 is the filePath result, which may be Nothing when the response marks it nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobOutputFile2(ByVal sessionId As String, ByVal softwareJobId As String, ByVal unitId As String, ByVal unitType As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The order of the four inputs must match GetSoftwareJobOutputFile2, otherwise values land
        ' in the wrong request elements.
        Return Me.BeginInvoke("GetSoftwareJobOutputFile2", New Object() {sessionId, softwareJobId, unitId, unitType}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobOutputFile2(ByVal asyncResult As System.IAsyncResult, ByRef isCopiedFile As System.Nullable(Of Boolean), ByRef isCopiedFileSpecified As Boolean) As String
        ' Reads the same three-slot layout as the blocking form, so both ByRef outputs are set
        ' only after EndInvoke succeeds.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        isCopiedFile = CType(results(1),System.Nullable(Of Boolean))
        isCopiedFileSpecified = CType(results(2),Boolean)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobOutputFile2Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal unitId As String, ByVal unitType As Integer)
        ' Null userState overload, so handlers cannot tell overlapping calls of this form apart.
        Me.GetSoftwareJobOutputFile2Async(sessionId, softwareJobId, unitId, unitType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobOutputFile2Async(ByVal sessionId As String, ByVal softwareJobId As String, ByVal unitId As String, ByVal unitType As Integer, ByVal userState As Object)
        ' Lazy creation of this operation's completion delegate, reused across calls.
        If (Me.GetSoftwareJobOutputFile2OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobOutputFile2OperationCompleted = AddressOf Me.OnGetSoftwareJobOutputFile2OperationCompleted
        End If
        ' unitType is boxed into the array as an Integer. The serializer writes it by position
        ' next to unitId.
        Me.InvokeAsync("GetSoftwareJobOutputFile2", New Object() {sessionId, softwareJobId, unitId, unitType}, Me.GetSoftwareJobOutputFile2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetSoftwareJobOutputFile2Async.
    ''' </summary>
    Private Sub OnGetSoftwareJobOutputFile2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobOutputFile2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the full Results array so handlers get the path and both copied-file values.
            RaiseEvent GetSoftwareJobOutputFile2Completed(Me, New GetSoftwareJobOutputFile2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManagerDateTime2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("timeInfo", IsNullable:=true)> DateTimeInfo
        ' Only the session identifier is sent. The response has a single timeInfo element, found
        ' at index 0.
        Dim results() As Object = Me.Invoke("GetManagerDateTime2", New Object() {sessionId})
        ' A nil timeInfo in the response becomes Nothing here rather than an empty DateTimeInfo.
        Return CType(results(0),DateTimeInfo)
    End Function
    
    '''<remarks/>
    Public Function BeginGetManagerDateTime2(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts GetManagerDateTime2 without blocking. The result is available only from
        ' EndGetManagerDateTime2.
        Return Me.BeginInvoke("GetManagerDateTime2", New Object() {sessionId}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetManagerDateTime2(ByVal asyncResult As System.IAsyncResult) As DateTimeInfo
        ' Same single-slot layout as the blocking call. Failures are rethrown here, not in the
        ' Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DateTimeInfo)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManagerDateTime2Async(ByVal sessionId As String)
        ' Null userState forwarding overload.
        Me.GetManagerDateTime2Async(sessionId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManagerDateTime2Async(ByVal sessionId As String, ByVal userState As Object)
        ' Caches the GetManagerDateTime2 completion delegate on first use.
        If (Me.GetManagerDateTime2OperationCompleted Is Nothing) Then
            Me.GetManagerDateTime2OperationCompleted = AddressOf Me.OnGetManagerDateTime2OperationCompleted
        End If
        ' The one-element argument array mirrors the blocking call's single parameter.
        Me.InvokeAsync("GetManagerDateTime2", New Object() {sessionId}, Me.GetManagerDateTime2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetManagerDateTime2Async.
    ''' </summary>
    Private Sub OnGetManagerDateTime2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManagerDateTime2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the Results array, whose slot 0 is the DateTimeInfo.
            RaiseEvent GetManagerDateTime2Completed(Me, New GetManagerDateTime2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManagerConfigurationParameterValue(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal configParam As ManagerConfigurationParams) As <System.Xml.Serialization.XmlElementAttribute("paramValue", IsNullable:=true)> String
        ' configParam is a non-nullable ManagerConfigurationParams value, so some member is always
        ' sent. The returned paramValue string may be Nothing when the response marks it nil.
        Dim results() As Object = Me.Invoke("GetManagerConfigurationParameterValue", New Object() {sessionId, configParam})
        ' Index 0 holds paramValue; this operation has no out parameters.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginGetManagerConfigurationParameterValue(ByVal sessionId As String, ByVal configParam As ManagerConfigurationParams, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the configuration lookup, which takes the same two inputs in the same
        ' order.
        Return Me.BeginInvoke("GetManagerConfigurationParameterValue", New Object() {sessionId, configParam}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetManagerConfigurationParameterValue(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows any fault, then returns the single string result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManagerConfigurationParameterValueAsync(ByVal sessionId As String, ByVal configParam As ManagerConfigurationParams)
        ' Null userState forwarding overload.
        Me.GetManagerConfigurationParameterValueAsync(sessionId, configParam, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManagerConfigurationParameterValueAsync(ByVal sessionId As String, ByVal configParam As ManagerConfigurationParams, ByVal userState As Object)
        ' Lazily creates the completion delegate for this operation.
        If (Me.GetManagerConfigurationParameterValueOperationCompleted Is Nothing) Then
            Me.GetManagerConfigurationParameterValueOperationCompleted = AddressOf Me.OnGetManagerConfigurationParameterValueOperationCompleted
        End If
        ' The order of the session and configParam values must match the blocking method.
        Me.InvokeAsync("GetManagerConfigurationParameterValue", New Object() {sessionId, configParam}, Me.GetManagerConfigurationParameterValueOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for GetManagerConfigurationParameterValueAsync.
    ''' </summary>
    Private Sub OnGetManagerConfigurationParameterValueOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManagerConfigurationParameterValueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap Results, whose slot 0 is the parameter value.
            RaiseEvent GetManagerConfigurationParameterValueCompleted(Me, New GetManagerConfigurationParameterValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkItemsToSoftwareGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal groupUuid As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal softwareObjectIds() As Item)
        ' softwareObjectIds is serialized as a wrapper element containing one "item" element per
        ' entry. The wrapper may be sent as nil when the array is Nothing, while items are
        ' declared non-nillable.
        Me.Invoke("LinkItemsToSoftwareGroup", New Object() {sessionId, groupUuid, softwareObjectIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkItemsToSoftwareGroup(ByVal sessionId As String, ByVal groupUuid As String, ByVal softwareObjectIds() As Item, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the link call. No result is returned, but EndLinkItemsToSoftwareGroup is
        ' still needed to observe faults.
        Return Me.BeginInvoke("LinkItemsToSoftwareGroup", New Object() {sessionId, groupUuid, softwareObjectIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkItemsToSoftwareGroup(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and rethrows any error. The returned array is ignored because the
        ' operation is void.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkItemsToSoftwareGroupAsync(ByVal sessionId As String, ByVal groupUuid As String, ByVal softwareObjectIds() As Item)
        ' Null userState forwarding overload.
        Me.LinkItemsToSoftwareGroupAsync(sessionId, groupUuid, softwareObjectIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkItemsToSoftwareGroupAsync(ByVal sessionId As String, ByVal groupUuid As String, ByVal softwareObjectIds() As Item, ByVal userState As Object)
        ' Lazily creates this operation's completion delegate.
        If (Me.LinkItemsToSoftwareGroupOperationCompleted Is Nothing) Then
            Me.LinkItemsToSoftwareGroupOperationCompleted = AddressOf Me.OnLinkItemsToSoftwareGroupOperationCompleted
        End If
        ' The same three inputs, in the same order, as the blocking call.
        Me.InvokeAsync("LinkItemsToSoftwareGroup", New Object() {sessionId, groupUuid, softwareObjectIds}, Me.LinkItemsToSoftwareGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for LinkItemsToSoftwareGroupAsync.
    ''' </summary>
    Private Sub OnLinkItemsToSoftwareGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.LinkItemsToSoftwareGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A void operation, so only error, cancellation and state reach the handler.
            RaiseEvent LinkItemsToSoftwareGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnLinkItemsFromSoftwareGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal groupUuid As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> ByVal softwareObjectIds() As Item)
        ' Mirrors LinkItemsToSoftwareGroup with the same argument layout and array serialization,
        ' but calls the unlink operation.
        Me.Invoke("UnLinkItemsFromSoftwareGroup", New Object() {sessionId, groupUuid, softwareObjectIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnLinkItemsFromSoftwareGroup(ByVal sessionId As String, ByVal groupUuid As String, ByVal softwareObjectIds() As Item, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned IAsyncResult must be passed to EndUnLinkItemsFromSoftwareGroup to finish
        ' the call.
        Return Me.BeginInvoke("UnLinkItemsFromSoftwareGroup", New Object() {sessionId, groupUuid, softwareObjectIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnLinkItemsFromSoftwareGroup(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure from the unlink call. There is no result to read.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnLinkItemsFromSoftwareGroupAsync(ByVal sessionId As String, ByVal groupUuid As String, ByVal softwareObjectIds() As Item)
        ' Null userState forwarding overload.
        Me.UnLinkItemsFromSoftwareGroupAsync(sessionId, groupUuid, softwareObjectIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnLinkItemsFromSoftwareGroupAsync(ByVal sessionId As String, ByVal groupUuid As String, ByVal softwareObjectIds() As Item, ByVal userState As Object)
        ' Lazily creates the unlink completion delegate.
        If (Me.UnLinkItemsFromSoftwareGroupOperationCompleted Is Nothing) Then
            Me.UnLinkItemsFromSoftwareGroupOperationCompleted = AddressOf Me.OnUnLinkItemsFromSoftwareGroupOperationCompleted
        End If
        ' Sends the same three inputs as the blocking unlink call.
        Me.InvokeAsync("UnLinkItemsFromSoftwareGroup", New Object() {sessionId, groupUuid, softwareObjectIds}, Me.UnLinkItemsFromSoftwareGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for UnLinkItemsFromSoftwareGroupAsync.
    ''' </summary>
    Private Sub OnUnLinkItemsFromSoftwareGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.UnLinkItemsFromSoftwareGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only error, cancellation and state are forwarded, because unlink returns nothing.
            RaiseEvent UnLinkItemsFromSoftwareGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateSoftwarePackageProcedure4(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal procedureProperties As CreateSoftwarePackageProcedureProperties4) As <System.Xml.Serialization.XmlElementAttribute("procedureId", IsNullable:=true)> String
        ' Sends the package id and a properties object that may be Nothing, which is written as
        ' nil. The response's procedureId element comes back at index 0.
        Dim results() As Object = Me.Invoke("CreateSoftwarePackageProcedure4", New Object() {sessionId, softwarePackageId, procedureProperties})
        ' The new procedure's id is returned as a string, or Nothing if the response marks it nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateSoftwarePackageProcedure4(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal procedureProperties As CreateSoftwarePackageProcedureProperties4, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form with the same three inputs. The procedure id is available only from the End
        ' call.
        Return Me.BeginInvoke("CreateSoftwarePackageProcedure4", New Object() {sessionId, softwarePackageId, procedureProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateSoftwarePackageProcedure4(ByVal asyncResult As System.IAsyncResult) As String
        ' Rethrows any fault, then returns slot 0 as the procedure id.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePackageProcedure4Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal procedureProperties As CreateSoftwarePackageProcedureProperties4)
        ' Null userState forwarding overload.
        Me.CreateSoftwarePackageProcedure4Async(sessionId, softwarePackageId, procedureProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateSoftwarePackageProcedure4Async(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal procedureProperties As CreateSoftwarePackageProcedureProperties4, ByVal userState As Object)
        ' Lazily creates this operation's completion delegate.
        If (Me.CreateSoftwarePackageProcedure4OperationCompleted Is Nothing) Then
            Me.CreateSoftwarePackageProcedure4OperationCompleted = AddressOf Me.OnCreateSoftwarePackageProcedure4OperationCompleted
        End If
        ' The argument order matches CreateSoftwarePackageProcedure4.
        Me.InvokeAsync("CreateSoftwarePackageProcedure4", New Object() {sessionId, softwarePackageId, procedureProperties}, Me.CreateSoftwarePackageProcedure4OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for CreateSoftwarePackageProcedure4Async.
    ''' </summary>
    Private Sub OnCreateSoftwarePackageProcedure4OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSoftwarePackageProcedure4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the Results array, whose slot 0 is the created procedure id.
            RaiseEvent CreateSoftwarePackageProcedure4Completed(Me, New CreateSoftwarePackageProcedure4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
