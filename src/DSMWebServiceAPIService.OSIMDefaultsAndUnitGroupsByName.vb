' Option Strict Off permits implicit narrowing and late binding, though every conversion below
' uses an explicit CType. This partial SOAP client class exposes each remote operation in up to
' three calling styles: a blocking call through Invoke, a Begin/End pair built on BeginInvoke and
' EndInvoke, and an event-based XxxAsync method whose completion callback raises an XxxCompleted
' event. Arguments are packed into an Object array in the order of the wrapped request element.
' The reply comes back as an Object array whose slot 0 is the return value and whose later slots
' are the ByRef outputs. The only state shared between calls is the lazily cached completion
' delegate for each operation and the handlers attached to its event.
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
    ''' Runs when an InvokeAsync call for CreateSoftwareJobContainer4 finishes. It takes Object
    ''' because it serves as the SendOrPostCallback passed to InvokeAsync, so it casts the argument
    ''' back to InvokeCompletedEventArgs before re-raising it as a typed event.
    ''' </summary>
    Private Sub OnCreateSoftwareJobContainer4OperationCompleted(ByVal arg As Object)
        ' The hidden CreateSoftwareJobContainer4CompletedEvent field that VB generates for the
        ' event is Nothing while no handler is attached. With no listener, the completion is
        ' dropped and no event-args object is built.
        If (Not (Me.CreateSoftwareJobContainer4CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A failed call
            ' therefore reaches handlers through the Error property rather than as an exception
            ' thrown from this callback.
            RaiseEvent CreateSoftwareJobContainer4Completed(Me, New CreateSoftwareJobContainer4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetServiceDeskTemplates(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal index As Long, ByVal noOfTemplates As Long, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("props", IsNullable:=false)> ByRef templateArray() As TemplateProperties) As <System.Xml.Serialization.XmlElementAttribute("totalNoOfTemplates")> Long
        ' Invoke blocks until the reply arrives and throws a SoapException if the server answers
        ' with a fault. The request's child elements follow this array's order, so reordering it
        ' changes what the server receives. The returned array holds the return value first and
        ' then each ByRef parameter in declaration order, which gives two slots here.
        Dim results() As Object = Me.Invoke("GetServiceDeskTemplates", New Object() {sessionId, index, noOfTemplates})
        ' Slot 1 is the templateArray output. The array the caller passes in is never sent,
        ' because only sessionId, index and noOfTemplates go into the request. It is simply
        ' overwritten with whatever the reply carried, so a caller may pass Nothing.
        templateArray = CType(results(1),TemplateProperties())
        ' Slot 0 is the value of the totalNoOfTemplates element. It is read separately from
        ' templateArray, so its value need not equal that array's length.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Function BeginGetServiceDeskTemplates(ByVal sessionId As String, ByVal index As Long, ByVal noOfTemplates As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns an IAsyncResult token. A ByRef
        ' output cannot travel through a Begin call, so templateArray only reappears on
        ' EndGetServiceDeskTemplates.
        Return Me.BeginInvoke("GetServiceDeskTemplates", New Object() {sessionId, index, noOfTemplates}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetServiceDeskTemplates(ByVal asyncResult As System.IAsyncResult, ByRef templateArray() As TemplateProperties) As Long
        ' EndInvoke waits if the call is still running and rethrows any failure it met. The
        ' asyncResult must be the token returned by the matching BeginGetServiceDeskTemplates on
        ' this proxy.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacks the same two slots as the blocking version: slot 1 fills templateArray and slot
        ' 0 becomes the returned count.
        templateArray = CType(results(1),TemplateProperties())
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetServiceDeskTemplatesAsync(ByVal sessionId As String, ByVal index As Long, ByVal noOfTemplates As Long)
        ' Passes Nothing as userState, so handlers of GetServiceDeskTemplatesCompleted cannot use
        ' UserState to tell apart several calls made through this overload.
        Me.GetServiceDeskTemplatesAsync(sessionId, index, noOfTemplates, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetServiceDeskTemplatesAsync(ByVal sessionId As String, ByVal index As Long, ByVal noOfTemplates As Long, ByVal userState As Object)
        ' The completion delegate is created on the first async call and cached in a field, so
        ' every later call reuses it instead of allocating a new delegate.
        If (Me.GetServiceDeskTemplatesOperationCompleted Is Nothing) Then
            Me.GetServiceDeskTemplatesOperationCompleted = AddressOf Me.OnGetServiceDeskTemplatesOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the cached delegate runs
        ' OnGetServiceDeskTemplatesOperationCompleted with userState carried through. That same
        ' userState is the key CancelAsync uses to cancel this pending call.
        Me.InvokeAsync("GetServiceDeskTemplates", New Object() {sessionId, index, noOfTemplates}, Me.GetServiceDeskTemplatesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for GetServiceDeskTemplatesAsync. It follows the same listener check and
    ''' cast as the other completion handlers in this class.
    ''' </summary>
    Private Sub OnGetServiceDeskTemplatesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetServiceDeskTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed to the event args, so it carries both the total
            ' count in slot 0 and the template array in slot 1.
            RaiseEvent GetServiceDeskTemplatesCompleted(Me, New GetServiceDeskTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupName As String, ByVal objectPreference As ObjectPreference, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("unitGroupProperties", IsNullable:=true)> UnitGroupProperties
        ' Sends four values in this order. The call has no ByRef parameters, so the reply array is
        ' expected to carry only the return value.
        Dim results() As Object = Me.Invoke("GetUnitGroupByName", New Object() {sessionId, unitGroupName, objectPreference, unitGroupPropertiesRequired})
        ' The return attribute allows a nil unitGroupProperties element. In that case this cast
        ' yields Nothing, so callers should check the result before using it.
        Return CType(results(0),UnitGroupProperties)
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitGroupByName(ByVal sessionId As String, ByVal unitGroupName As String, ByVal objectPreference As ObjectPreference, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of GetUnitGroupByName. The result comes only from
        ' EndGetUnitGroupByName, called with the token returned here.
        Return Me.BeginInvoke("GetUnitGroupByName", New Object() {sessionId, unitGroupName, objectPreference, unitGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitGroupByName(ByVal asyncResult As System.IAsyncResult) As UnitGroupProperties
        ' Blocks until the call started by BeginGetUnitGroupByName completes and rethrows its
        ' failure, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking call: slot 0 may be Nothing when the reply marks the
        ' element nil.
        Return CType(results(0),UnitGroupProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupName As String, ByVal objectPreference As ObjectPreference, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired)
        ' Convenience overload that passes no userState to the full overload.
        Me.GetUnitGroupByNameAsync(sessionId, unitGroupName, objectPreference, unitGroupPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupName As String, ByVal objectPreference As ObjectPreference, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired, ByVal userState As Object)
        ' Lazily creates and caches the completion delegate so every later GetUnitGroupByNameAsync
        ' call reuses it.
        If (Me.GetUnitGroupByNameOperationCompleted Is Nothing) Then
            Me.GetUnitGroupByNameOperationCompleted = AddressOf Me.OnGetUnitGroupByNameOperationCompleted
        End If
        ' Starts the request and returns immediately. The outcome is delivered later through the
        ' GetUnitGroupByNameCompleted event.
        Me.InvokeAsync("GetUnitGroupByName", New Object() {sessionId, unitGroupName, objectPreference, unitGroupPropertiesRequired}, Me.GetUnitGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for GetUnitGroupByNameAsync. It builds event args only when a handler is
    ''' attached.
    ''' </summary>
    Private Sub OnGetUnitGroupByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUnitGroupByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw Results array, where slot 0 holds the UnitGroupProperties value or
            ' Nothing.
            RaiseEvent GetUnitGroupByNameCompleted(Me, New GetUnitGroupByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetComputerOSName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal osClassID As Long) As <System.Xml.Serialization.XmlElementAttribute("osName", IsNullable:=true)> String
        ' osClassID goes as a Long value element, while sessionId may be sent as a nil element
        ' when it is Nothing.
        Dim results() As Object = Me.Invoke("GetComputerOSName", New Object() {sessionId, osClassID})
        ' The osName element is nullable, so this returns Nothing when the reply marks it nil
        ' rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginGetComputerOSName(ByVal sessionId As String, ByVal osClassID As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins GetComputerOSName. Pair it with EndGetComputerOSName using the returned token.
        Return Me.BeginInvoke("GetComputerOSName", New Object() {sessionId, osClassID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetComputerOSName(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for completion and surfaces any fault from the started call as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetComputerOSNameAsync(ByVal sessionId As String, ByVal osClassID As Long)
        ' Overload without userState. It forwards Nothing to the full overload.
        Me.GetComputerOSNameAsync(sessionId, osClassID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetComputerOSNameAsync(ByVal sessionId As String, ByVal osClassID As Long, ByVal userState As Object)
        ' Caches the completion delegate on first use, so it is not recreated for each call.
        If (Me.GetComputerOSNameOperationCompleted Is Nothing) Then
            Me.GetComputerOSNameOperationCompleted = AddressOf Me.OnGetComputerOSNameOperationCompleted
        End If
        ' Queues the request. The reply is routed to OnGetComputerOSNameOperationCompleted, with
        ' userState kept for correlation and cancellation.
        Me.InvokeAsync("GetComputerOSName", New Object() {sessionId, osClassID}, Me.GetComputerOSNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetComputerOSNameCompleted only when someone subscribed. Otherwise the result is
    ''' discarded.
    ''' </summary>
    Private Sub OnGetComputerOSNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetComputerOSNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the Results array, whose slot 0 is the OS name string.
            RaiseEvent GetComputerOSNameCompleted(Me, New GetComputerOSNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetOSInstallationParameter2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal osimTargetMACAddress() As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal installParameterName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal installParameterValue As String)
        ' Invoke still returns an array, but this operation's reply carries no values, so the
        ' array is discarded. A server fault still surfaces as an exception from this call.
        Me.Invoke("SetOSInstallationParameter2", New Object() {sessionId, osimTargetMACAddress, installParameterName, installParameterValue})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetOSInstallationParameter2(ByVal sessionId As String, ByVal osimTargetMACAddress() As String, ByVal installParameterName As String, ByVal installParameterValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts SetOSInstallationParameter2 without blocking. The targets are sent as a string
        ' array, one stringElements item per entry.
        Return Me.BeginInvoke("SetOSInstallationParameter2", New Object() {sessionId, osimTargetMACAddress, installParameterName, installParameterValue}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetOSInstallationParameter2(ByVal asyncResult As System.IAsyncResult)
        ' There is no result to unpack, but EndInvoke is still needed to finish the call and
        ' rethrow any failure from it.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOSInstallationParameter2Async(ByVal sessionId As String, ByVal osimTargetMACAddress() As String, ByVal installParameterName As String, ByVal installParameterValue As String)
        ' Forwards to the full overload with Nothing as userState.
        Me.SetOSInstallationParameter2Async(sessionId, osimTargetMACAddress, installParameterName, installParameterValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOSInstallationParameter2Async(ByVal sessionId As String, ByVal osimTargetMACAddress() As String, ByVal installParameterName As String, ByVal installParameterValue As String, ByVal userState As Object)
        ' Lazily assigns the shared completion delegate for this operation.
        If (Me.SetOSInstallationParameter2OperationCompleted Is Nothing) Then
            Me.SetOSInstallationParameter2OperationCompleted = AddressOf Me.OnSetOSInstallationParameter2OperationCompleted
        End If
        ' Sends the four values in the same order as the blocking call and returns immediately.
        Me.InvokeAsync("SetOSInstallationParameter2", New Object() {sessionId, osimTargetMACAddress, installParameterName, installParameterValue}, Me.SetOSInstallationParameter2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for SetOSInstallationParameter2Async. It does nothing when no handler is
    ''' attached.
    ''' </summary>
    Private Sub OnSetOSInstallationParameter2OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetOSInstallationParameter2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Uses the plain AsyncCompletedEventArgs because the operation returns nothing. Only
            ' Error, Cancelled and UserState are forwarded, and Results is left out.
            RaiseEvent SetOSInstallationParameter2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetOSInstallationParameterByName2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal osimTargetComputerLabel() As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal installParameterName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal installParameterValue As String)
        ' Same shape as SetOSInstallationParameter2, except the targets are given as the
        ' osimTargetComputerLabel string array. The reply carries no values.
        Me.Invoke("SetOSInstallationParameterByName2", New Object() {sessionId, osimTargetComputerLabel, installParameterName, installParameterValue})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetOSInstallationParameterByName2(ByVal sessionId As String, ByVal osimTargetComputerLabel() As String, ByVal installParameterName As String, ByVal installParameterValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of SetOSInstallationParameterByName2.
        Return Me.BeginInvoke("SetOSInstallationParameterByName2", New Object() {sessionId, osimTargetComputerLabel, installParameterName, installParameterValue}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetOSInstallationParameterByName2(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and rethrows any fault. There is nothing to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOSInstallationParameterByName2Async(ByVal sessionId As String, ByVal osimTargetComputerLabel() As String, ByVal installParameterName As String, ByVal installParameterValue As String)
        ' Overload without userState, delegating to the full overload.
        Me.SetOSInstallationParameterByName2Async(sessionId, osimTargetComputerLabel, installParameterName, installParameterValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOSInstallationParameterByName2Async(ByVal sessionId As String, ByVal osimTargetComputerLabel() As String, ByVal installParameterName As String, ByVal installParameterValue As String, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it in its field for reuse.
        If (Me.SetOSInstallationParameterByName2OperationCompleted Is Nothing) Then
            Me.SetOSInstallationParameterByName2OperationCompleted = AddressOf Me.OnSetOSInstallationParameterByName2OperationCompleted
        End If
        ' Starts the request. The outcome arrives only through
        ' SetOSInstallationParameterByName2Completed.
        Me.InvokeAsync("SetOSInstallationParameterByName2", New Object() {sessionId, osimTargetComputerLabel, installParameterName, installParameterValue}, Me.SetOSInstallationParameterByName2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that raises the event only when a handler exists.
    ''' </summary>
    Private Sub OnSetOSInstallationParameterByName2OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetOSInstallationParameterByName2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like the other void operation, it forwards AsyncCompletedEventArgs without a Results
            ' array.
            RaiseEvent SetOSInstallationParameterByName2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetOSIMParamterDefaultsResponse", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSIMParameterDefaults(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal osimTargetMACAddress() As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parameterName As String) As <System.Xml.Serialization.XmlArrayAttribute("defaults", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> String()
        ' The attribute names the response element explicitly as GetOSIMParamterDefaultsResponse
        ' rather than deriving it from the method name. The reply must come wrapped in that
        ' element for deserialization to find the result.
        Dim results() As Object = Me.Invoke("GetOSIMParameterDefaults", New Object() {sessionId, osimTargetMACAddress, parameterName})
        ' Slot 0 is the defaults string array. It is Nothing when the reply marks the array nil,
        ' and it may also be an empty array.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginGetOSIMParameterDefaults(ByVal sessionId As String, ByVal osimTargetMACAddress() As String, ByVal parameterName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins GetOSIMParameterDefaults with the same three arguments as the blocking call.
        Return Me.BeginInvoke("GetOSIMParameterDefaults", New Object() {sessionId, osimTargetMACAddress, parameterName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetOSIMParameterDefaults(ByVal asyncResult As System.IAsyncResult) As String()
        ' Finishes the call started by the matching Begin and rethrows any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns slot 0 as a string array, exactly as the blocking version does.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOSIMParameterDefaultsAsync(ByVal sessionId As String, ByVal osimTargetMACAddress() As String, ByVal parameterName As String)
        ' Overload that supplies Nothing as userState.
        Me.GetOSIMParameterDefaultsAsync(sessionId, osimTargetMACAddress, parameterName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOSIMParameterDefaultsAsync(ByVal sessionId As String, ByVal osimTargetMACAddress() As String, ByVal parameterName As String, ByVal userState As Object)
        ' First-use creation of the cached completion delegate for this operation.
        If (Me.GetOSIMParameterDefaultsOperationCompleted Is Nothing) Then
            Me.GetOSIMParameterDefaultsOperationCompleted = AddressOf Me.OnGetOSIMParameterDefaultsOperationCompleted
        End If
        ' Queues the request and returns. The defaults array reaches handlers through
        ' GetOSIMParameterDefaultsCompleted.
        Me.InvokeAsync("GetOSIMParameterDefaults", New Object() {sessionId, osimTargetMACAddress, parameterName}, Me.GetOSIMParameterDefaultsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback. It skips all work when the event has no subscribers.
    ''' </summary>
    Private Sub OnGetOSIMParameterDefaultsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOSIMParameterDefaultsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the Results array on, so handlers receive the defaults array from slot 0.
            RaiseEvent GetOSIMParameterDefaultsCompleted(Me, New GetOSIMParameterDefaultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSIMParameterDefaultsByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal osimTargetComputerLabel() As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parameterName As String) As <System.Xml.Serialization.XmlArrayAttribute("defaults", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> String()
        ' Same request shape as GetOSIMParameterDefaults, but targets are identified by the
        ' osimTargetComputerLabel array instead of by MAC address strings.
        Dim results() As Object = Me.Invoke("GetOSIMParameterDefaultsByName", New Object() {sessionId, osimTargetComputerLabel, parameterName})
        ' Slot 0 holds the defaults array, or Nothing when the reply marks it nil.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginGetOSIMParameterDefaultsByName(ByVal sessionId As String, ByVal osimTargetComputerLabel() As String, ByVal parameterName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start. Collect the result with EndGetOSIMParameterDefaultsByName.
        Return Me.BeginInvoke("GetOSIMParameterDefaultsByName", New Object() {sessionId, osimTargetComputerLabel, parameterName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetOSIMParameterDefaultsByName(ByVal asyncResult As System.IAsyncResult) As String()
        ' Waits for the call started by the Begin method and surfaces any fault.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Converts slot 0 to the string array result.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOSIMParameterDefaultsByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel() As String, ByVal parameterName As String)
        ' Forwards to the full overload without userState.
        Me.GetOSIMParameterDefaultsByNameAsync(sessionId, osimTargetComputerLabel, parameterName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOSIMParameterDefaultsByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel() As String, ByVal parameterName As String, ByVal userState As Object)
        ' Caches the completion delegate the first time this async method runs.
        If (Me.GetOSIMParameterDefaultsByNameOperationCompleted Is Nothing) Then
            Me.GetOSIMParameterDefaultsByNameOperationCompleted = AddressOf Me.OnGetOSIMParameterDefaultsByNameOperationCompleted
        End If
        ' Starts the request asynchronously with the same argument order as the blocking call.
        Me.InvokeAsync("GetOSIMParameterDefaultsByName", New Object() {sessionId, osimTargetComputerLabel, parameterName}, Me.GetOSIMParameterDefaultsByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that raises the typed event only when handlers are attached.
    ''' </summary>
    Private Sub OnGetOSIMParameterDefaultsByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOSIMParameterDefaultsByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the Results array, with the defaults array in slot 0.
            RaiseEvent GetOSIMParameterDefaultsByNameCompleted(Me, New GetOSIMParameterDefaultsByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHardWareModelList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal filterArray As ArrayOfHWModelFilter, ByVal sortAsecending As Boolean, ByVal index As Long, ByVal numRequired As Long, ByRef totalNumHWModels As Long) As <System.Xml.Serialization.XmlArrayAttribute("hwModelList", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> String()
        ' Only five inputs are sent; totalNumHWModels is output-only and its incoming value is
        ' ignored. The parameter name sortAsecending is used as the request element name, so
        ' renaming it would change the element the server receives.
        Dim results() As Object = Me.Invoke("GetHardWareModelList", New Object() {sessionId, filterArray, sortAsecending, index, numRequired})
        ' Slot 1 carries totalNumHWModels. For example, a reply with three model names and a total
        ' of 40 arrives as {String array of length 3, 40}. This line writes 40 into the caller's
        ' variable, and the next returns the three names.
        totalNumHWModels = CType(results(1),Long)
        ' Slot 0 is the hwModelList array. It may be Nothing when the reply marks it nil.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginGetHardWareModelList(ByVal sessionId As String, ByVal filterArray As ArrayOfHWModelFilter, ByVal sortAsecending As Boolean, ByVal index As Long, ByVal numRequired As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins GetHardWareModelList. The ByRef total is not part of this call and is returned by
        ' the End method instead.
        Return Me.BeginInvoke("GetHardWareModelList", New Object() {sessionId, filterArray, sortAsecending, index, numRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetHardWareModelList(ByVal asyncResult As System.IAsyncResult, ByRef totalNumHWModels As Long) As String()
        ' Blocks until the started call completes and rethrows its error, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Writes slot 1 into the caller's totalNumHWModels, matching the blocking version.
        totalNumHWModels = CType(results(1),Long)
        ' Returns the model name array from slot 0.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetHardWareModelListAsync(ByVal sessionId As String, ByVal filterArray As ArrayOfHWModelFilter, ByVal sortAsecending As Boolean, ByVal index As Long, ByVal numRequired As Long)
        ' Convenience overload passing Nothing as userState.
        Me.GetHardWareModelListAsync(sessionId, filterArray, sortAsecending, index, numRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetHardWareModelListAsync(ByVal sessionId As String, ByVal filterArray As ArrayOfHWModelFilter, ByVal sortAsecending As Boolean, ByVal index As Long, ByVal numRequired As Long, ByVal userState As Object)
        ' Lazily creates the completion delegate, once per proxy instance.
        If (Me.GetHardWareModelListOperationCompleted Is Nothing) Then
            Me.GetHardWareModelListOperationCompleted = AddressOf Me.OnGetHardWareModelListOperationCompleted
        End If
        ' Sends the five inputs and returns immediately. Both the list and the total arrive later
        ' in the event's Results array.
        Me.InvokeAsync("GetHardWareModelList", New Object() {sessionId, filterArray, sortAsecending, index, numRequired}, Me.GetHardWareModelListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for GetHardWareModelListAsync.
    ''' </summary>
    Private Sub OnGetHardWareModelListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHardWareModelListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args get the full Results array, so slot 0 holds the list and slot 1 holds
            ' the total.
            RaiseEvent GetHardWareModelListCompleted(Me, New GetHardWareModelListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroupsXML(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal parentGroupName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal excludeGroupName As String, ByVal excludeSystemGroups As Boolean) As <System.Xml.Serialization.XmlElementAttribute("groupsXML", IsNullable:=true)> String
        ' Blocking call that sends the parent name, the exclude name and the excludeSystemGroups
        ' flag in that order. Null names go out as nil elements.
        Dim results() As Object = Me.Invoke("GetUnitGroupsXML", New Object() {sessionId, parentGroupName, excludeGroupName, excludeSystemGroups})
        ' Returns the groupsXML element as a raw string, or Nothing when it is nil. Parsing the
        ' XML is left to the caller.
        Return CType(results(0),String)
    End Function
    
End Class
