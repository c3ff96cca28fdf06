' Exposes the service's OS-installation operations as SOAP client calls, each in three forms:
' blocking, Begin/End pairs, and event-based Async methods. Every form passes the same ordered
' argument array and the operation name to the inherited SoapHttpClientProtocol machinery, which
' builds the request and sends it. The Async path creates one completion delegate per operation on
' first use and keeps it in a field. That delegate turns the framework's InvokeCompletedEventArgs
' into an AsyncCompletedEventArgs and raises the matching Completed event. None of the operations
' return data, so callers learn of failure only from exceptions or from the Error property of the
' completion args.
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
    ''' Completion callback for the RegisterComputerWithOSIMByName async call; InvokeAsync calls it
    ''' through the SynchronizationContext captured when the call started, so handlers usually run
    ''' on the caller's UI thread when there is one.
    ''' </summary>
    Private Sub OnRegisterComputerWithOSIMByNameOperationCompleted(ByVal arg As Object)
        ' RegisterComputerWithOSIMByNameCompletedEvent is the backing field VB generates for the
        ' event, so this test skips the cast and the allocation when nobody has subscribed.
        If (Not (Me.RegisterComputerWithOSIMByNameCompletedEvent) Is Nothing) Then
            ' The framework always passes an InvokeCompletedEventArgs here. Its Results array is
            ' ignored because the operation returns nothing.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error, Cancelled and UserState are forwarded. A SOAP fault or transport failure
            ' shows up in Error and is not thrown, so handlers must check it.
            RaiseEvent RegisterComputerWithOSIMByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal, wrapped: the arguments become child elements of one wrapper element named
    ''' after the method, in the request namespace. The empty first argument sends an empty
    ''' SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetOSInstallationParameter(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetMACAddress As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal installParameterName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal installParameterValue As String)
        ' Invoke finds this method by the name in the string and serializes the array by position
        ' against its signature. Renaming the method or reordering the array therefore breaks the
        ' request. A server fault is thrown here as a SoapException.
        Me.Invoke("SetOSInstallationParameter", New Object() {sessionId, osimTargetMACAddress, installParameterName, installParameterValue})
    End Sub
    
    ''' <summary>
    ''' Starts the same request without blocking. The returned IAsyncResult must later be passed to
    ''' EndSetOSInstallationParameter, and callback runs when the response arrives.
    ''' </summary>
    Public Function BeginSetOSInstallationParameter(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal installParameterName As String, ByVal installParameterValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState is stored on the IAsyncResult for the callback's use. It is not sent to the
        ' server.
        Return Me.BeginInvoke("SetOSInstallationParameter", New Object() {sessionId, osimTargetMACAddress, installParameterName, installParameterValue}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a Begin call. Nothing is returned, but EndInvoke rethrows any fault or network
    ''' error raised during the call, so skipping this hides failures.
    ''' </summary>
    Public Sub EndSetOSInstallationParameter(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState, so completion handlers cannot tell
    ''' concurrent calls made this way apart.
    ''' </summary>
    Public Overloads Sub SetOSInstallationParameterAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal installParameterName As String, ByVal installParameterValue As String)
        Me.SetOSInstallationParameterAsync(sessionId, osimTargetMACAddress, installParameterName, installParameterValue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form. userState comes back unchanged in the UserState property of the completion
    ''' args and identifies this call to the base class's CancelAsync.
    ''' </summary>
    Public Overloads Sub SetOSInstallationParameterAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal installParameterName As String, ByVal installParameterValue As String, ByVal userState As Object)
        ' The delegate is built once and reused for every later call, so each call after the first
        ' skips creating a new delegate.
        If (Me.SetOSInstallationParameterOperationCompleted Is Nothing) Then
            Me.SetOSInstallationParameterOperationCompleted = AddressOf Me.OnSetOSInstallationParameterOperationCompleted
        End If
        ' Returns at once. The outcome arrives only through SetOSInstallationParameterCompleted,
        ' raised by the method below.
        Me.InvokeAsync("SetOSInstallationParameter", New Object() {sessionId, osimTargetMACAddress, installParameterName, installParameterValue}, Me.SetOSInstallationParameterOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same mapping as the other completion callbacks: subscribers receive the error, the cancel
    ''' flag and their userState, and no result value.
    ''' </summary>
    Private Sub OnSetOSInstallationParameterOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetOSInstallationParameterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetOSInstallationParameterCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same operation as SetOSInstallationParameter, except the target is identified by
    ''' osimTargetComputerLabel instead of a MAC address. A null string is sent as an explicit nil
    ''' element because IsNullable is true.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetOSInstallationParameterByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetComputerLabel As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal installParameterName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal installParameterValue As String)
        ' The operation name string must match this method's name, since Invoke reads the SOAP
        ' attributes from the method it finds by that name.
        Me.Invoke("SetOSInstallationParameterByName", New Object() {sessionId, osimTargetComputerLabel, installParameterName, installParameterValue})
    End Sub
    
    ''' <summary>
    ''' Pair with EndSetOSInstallationParameterByName; the Begin and End calls for the label and MAC
    ''' variants must not be mixed, because each End expects the IAsyncResult of its own operation.
    ''' </summary>
    Public Function BeginSetOSInstallationParameterByName(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal installParameterName As String, ByVal installParameterValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetOSInstallationParameterByName", New Object() {sessionId, osimTargetComputerLabel, installParameterName, installParameterValue}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any error from the call. Without this call, a failed parameter update goes
    ''' unnoticed.
    ''' </summary>
    Public Sub EndSetOSInstallationParameterByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState to the overload below.
    ''' </summary>
    Public Overloads Sub SetOSInstallationParameterByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal installParameterName As String, ByVal installParameterValue As String)
        Me.SetOSInstallationParameterByNameAsync(sessionId, osimTargetComputerLabel, installParameterName, installParameterValue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own delegate field, separate from the MAC-address variant, so each operation raises
    ''' only its own Completed event.
    ''' </summary>
    Public Overloads Sub SetOSInstallationParameterByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal installParameterName As String, ByVal installParameterValue As String, ByVal userState As Object)
        If (Me.SetOSInstallationParameterByNameOperationCompleted Is Nothing) Then
            Me.SetOSInstallationParameterByNameOperationCompleted = AddressOf Me.OnSetOSInstallationParameterByNameOperationCompleted
        End If
        ' The array order (session, label, name, value) must match the method's parameter order.
        Me.InvokeAsync("SetOSInstallationParameterByName", New Object() {sessionId, osimTargetComputerLabel, installParameterName, installParameterValue}, Me.SetOSInstallationParameterByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetOSInstallationParameterByNameCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnSetOSInstallationParameterByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetOSInstallationParameterByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetOSInstallationParameterByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The three Boolean flags, bWaitForImages (typed WSOSIMDEPLOY, not Boolean) and activateTime
    ''' have no IsNullable setting. Only the two strings can be sent as nil; the other values are
    ''' always serialized.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ActivateOSInstallation(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal bReboot As Boolean, ByVal bWaitForBootServer As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal activateTime As Date)
        ' activateTime is a Date value type. Passing Nothing from VB sends Date.MinValue, not an
        ' absent element.
        Me.Invoke("ActivateOSInstallation", New Object() {sessionId, osimTargetMACAddress, bWakeOnLAN, bReboot, bWaitForBootServer, bWaitForImages, activateTime})
    End Sub
    
    ''' <summary>
    ''' Same seven arguments in the same order as ActivateOSInstallation, plus the callback and
    ''' state, which stay on the client.
    ''' </summary>
    Public Function BeginActivateOSInstallation(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal bReboot As Boolean, ByVal bWaitForBootServer As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal activateTime As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ActivateOSInstallation", New Object() {sessionId, osimTargetMACAddress, bWakeOnLAN, bReboot, bWaitForBootServer, bWaitForImages, activateTime}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Surfaces any fault from the activation request. The operation has no return value.
    ''' </summary>
    Public Sub EndActivateOSInstallation(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ActivateOSInstallationAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal bReboot As Boolean, ByVal bWaitForBootServer As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal activateTime As Date)
        Me.ActivateOSInstallationAsync(sessionId, osimTargetMACAddress, bWakeOnLAN, bReboot, bWaitForBootServer, bWaitForImages, activateTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy-delegate pattern as the other Async methods, keyed to this operation's own field
    ''' and event.
    ''' </summary>
    Public Overloads Sub ActivateOSInstallationAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal bReboot As Boolean, ByVal bWaitForBootServer As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal activateTime As Date, ByVal userState As Object)
        ' The test-then-assign is not locked. Two first calls racing here would each store a
        ' delegate to the same method, so both end up behaving alike.
        If (Me.ActivateOSInstallationOperationCompleted Is Nothing) Then
            Me.ActivateOSInstallationOperationCompleted = AddressOf Me.OnActivateOSInstallationOperationCompleted
        End If
        ' The seven arguments keep the order of the synchronous signature, so the request matches.
        Me.InvokeAsync("ActivateOSInstallation", New Object() {sessionId, osimTargetMACAddress, bWakeOnLAN, bReboot, bWaitForBootServer, bWaitForImages, activateTime}, Me.ActivateOSInstallationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the framework's completion args for ActivateOSInstallation and raises
    ''' ActivateOSInstallationCompleted.
    ''' </summary>
    Private Sub OnActivateOSInstallationOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateOSInstallationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateOSInstallationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Activation addressed by computer label instead of MAC address; otherwise the arguments and
    ''' their order are identical to ActivateOSInstallation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ActivateOSInstallationByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal bReboot As Boolean, ByVal bWaitForBootServer As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal activateTime As Date)
        ' Throws a SoapException on a server fault, like every blocking call here.
        Me.Invoke("ActivateOSInstallationByName", New Object() {sessionId, osimTargetComputerLabel, bWakeOnLAN, bReboot, bWaitForBootServer, bWaitForImages, activateTime})
    End Sub
    
    ''' <summary>
    ''' Starts the label-based activation without blocking the caller.
    ''' </summary>
    Public Function BeginActivateOSInstallationByName(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal bReboot As Boolean, ByVal bWaitForBootServer As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal activateTime As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ActivateOSInstallationByName", New Object() {sessionId, osimTargetComputerLabel, bWakeOnLAN, bReboot, bWaitForBootServer, bWaitForImages, activateTime}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from BeginActivateOSInstallationByName, and rethrows that
    ''' call's error.
    ''' </summary>
    Public Sub EndActivateOSInstallationByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ActivateOSInstallationByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal bReboot As Boolean, ByVal bWaitForBootServer As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal activateTime As Date)
        Me.ActivateOSInstallationByNameAsync(sessionId, osimTargetComputerLabel, bWakeOnLAN, bReboot, bWaitForBootServer, bWaitForImages, activateTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' First call stores the delegate pointing to OnActivateOSInstallationByNameOperationCompleted;
    ''' later calls reuse it.
    ''' </summary>
    Public Overloads Sub ActivateOSInstallationByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal bReboot As Boolean, ByVal bWaitForBootServer As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal activateTime As Date, ByVal userState As Object)
        If (Me.ActivateOSInstallationByNameOperationCompleted Is Nothing) Then
            Me.ActivateOSInstallationByNameOperationCompleted = AddressOf Me.OnActivateOSInstallationByNameOperationCompleted
        End If
        ' Results arrive only through ActivateOSInstallationByNameCompleted.
        Me.InvokeAsync("ActivateOSInstallationByName", New Object() {sessionId, osimTargetComputerLabel, bWakeOnLAN, bReboot, bWaitForBootServer, bWaitForImages, activateTime}, Me.ActivateOSInstallationByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' With no subscribers, the completion is dropped silently, including any error.
    ''' </summary>
    Private Sub OnActivateOSInstallationByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateOSInstallationByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateOSInstallationByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Cancels by MAC address. bForceCancel is a plain Boolean, so False is still sent explicitly,
    ''' not left out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CancelOSInstallation(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetMACAddress As String, ByVal bForceCancel As Boolean)
        ' Three arguments: session, target MAC address, force flag.
        Me.Invoke("CancelOSInstallation", New Object() {sessionId, osimTargetMACAddress, bForceCancel})
    End Sub
    
    ''' <summary>
    ''' Non-blocking cancel request; the callback runs once the response arrives.
    ''' </summary>
    Public Function BeginCancelOSInstallation(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bForceCancel As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CancelOSInstallation", New Object() {sessionId, osimTargetMACAddress, bForceCancel}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of the cancel request.
    ''' </summary>
    Public Sub EndCancelOSInstallation(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub CancelOSInstallationAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bForceCancel As Boolean)
        Me.CancelOSInstallationAsync(sessionId, osimTargetMACAddress, bForceCancel, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based cancel of the installation, distinct from the base class's CancelAsync, which
    ''' only abandons a pending client call.
    ''' </summary>
    Public Overloads Sub CancelOSInstallationAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bForceCancel As Boolean, ByVal userState As Object)
        If (Me.CancelOSInstallationOperationCompleted Is Nothing) Then
            Me.CancelOSInstallationOperationCompleted = AddressOf Me.OnCancelOSInstallationOperationCompleted
        End If
        ' Completion is reported through CancelOSInstallationCompleted.
        Me.InvokeAsync("CancelOSInstallation", New Object() {sessionId, osimTargetMACAddress, bForceCancel}, Me.CancelOSInstallationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same error, cancel flag and userState mapping as the other callbacks.
    ''' </summary>
    Private Sub OnCancelOSInstallationOperationCompleted(ByVal arg As Object)
        If (Not (Me.CancelOSInstallationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CancelOSInstallationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Label-addressed form of CancelOSInstallation with the same force flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CancelOSInstallationByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetComputerLabel As String, ByVal bForceCancel As Boolean)
        ' Argument order is session, label, force flag.
        Me.Invoke("CancelOSInstallationByName", New Object() {sessionId, osimTargetComputerLabel, bForceCancel})
    End Sub
    
    ''' <summary>
    ''' The returned IAsyncResult must be passed to EndCancelOSInstallationByName.
    ''' </summary>
    Public Function BeginCancelOSInstallationByName(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bForceCancel As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CancelOSInstallationByName", New Object() {sessionId, osimTargetComputerLabel, bForceCancel}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any fault from the label-based cancel.
    ''' </summary>
    Public Sub EndCancelOSInstallationByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub CancelOSInstallationByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bForceCancel As Boolean)
        Me.CancelOSInstallationByNameAsync(sessionId, osimTargetComputerLabel, bForceCancel, Nothing)
    End Sub
    
    ''' <summary>
    ''' Keeps its own delegate field so this event and CancelOSInstallationCompleted never fire for
    ''' each other's calls.
    ''' </summary>
    Public Overloads Sub CancelOSInstallationByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bForceCancel As Boolean, ByVal userState As Object)
        If (Me.CancelOSInstallationByNameOperationCompleted Is Nothing) Then
            Me.CancelOSInstallationByNameOperationCompleted = AddressOf Me.OnCancelOSInstallationByNameOperationCompleted
        End If
        ' Returns immediately; the outcome comes through CancelOSInstallationByNameCompleted.
        Me.InvokeAsync("CancelOSInstallationByName", New Object() {sessionId, osimTargetComputerLabel, bForceCancel}, Me.CancelOSInstallationByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the event only when a handler is attached.
    ''' </summary>
    Private Sub OnCancelOSInstallationByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.CancelOSInstallationByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CancelOSInstallationByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike ActivateOSInstallation, each setting travels with a companion …Supplied Boolean.
    ''' Value types cannot be left out of the message, so the flag is the only way this call can
    ''' tell the server whether the value beside it was given. activateTime has no such flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ReActivateOSInstallation(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date)
        ' Eleven entries, each value followed by its flag: for example {sid, mac, True, True,
        ' False, False, …} sends WakeOnLAN = True as supplied and Reboot = False as not supplied.
        ' Swapping any pair misaligns the request.
        Me.Invoke("ReActivateOSInstallation", New Object() {sessionId, osimTargetMACAddress, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime})
    End Sub
    
    ''' <summary>
    ''' Takes the same eleven values in the same interleaved order, plus the callback and state.
    ''' </summary>
    Public Function BeginReActivateOSInstallation(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ReActivateOSInstallation", New Object() {sessionId, osimTargetMACAddress, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any error from the reactivation request.
    ''' </summary>
    Public Sub EndReActivateOSInstallation(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Forwards all eleven values with Nothing as userState.
    ''' </summary>
    Public Overloads Sub ReActivateOSInstallationAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date)
        Me.ReActivateOSInstallationAsync(sessionId, osimTargetMACAddress, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based reactivation. userState is returned in the completion args.
    ''' </summary>
    Public Overloads Sub ReActivateOSInstallationAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date, ByVal userState As Object)
        ' Builds the completion delegate on first use only.
        If (Me.ReActivateOSInstallationOperationCompleted Is Nothing) Then
            Me.ReActivateOSInstallationOperationCompleted = AddressOf Me.OnReActivateOSInstallationOperationCompleted
        End If
        ' The array must keep the same interleaved value/flag order as the blocking call.
        Me.InvokeAsync("ReActivateOSInstallation", New Object() {sessionId, osimTargetMACAddress, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime}, Me.ReActivateOSInstallationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ReActivateOSInstallationCompleted with the error, the cancel flag and userState.
    ''' </summary>
    Private Sub OnReActivateOSInstallationOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReActivateOSInstallationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReActivateOSInstallationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Label-addressed reactivation with the same value/…Supplied pairing as
    ''' ReActivateOSInstallation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub ReActivateOSInstallationByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date)
        ' Same eleven-entry interleaved array, with the label in place of the MAC address.
        Me.Invoke("ReActivateOSInstallationByName", New Object() {sessionId, osimTargetComputerLabel, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime})
    End Sub
    
    ''' <summary>
    ''' Starts the label-based reactivation without blocking.
    ''' </summary>
    Public Function BeginReActivateOSInstallationByName(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ReActivateOSInstallationByName", New Object() {sessionId, osimTargetComputerLabel, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any fault from the call started by BeginReActivateOSInstallationByName.
    ''' </summary>
    Public Sub EndReActivateOSInstallationByName(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Forwards every argument unchanged, adding Nothing as userState, to the overload of
    ''' ReActivateOSInstallationByNameAsync that takes a userState.
    ''' </summary>
    Public Overloads Sub ReActivateOSInstallationByNameAsync(ByVal sessionId As String, ByVal osimTargetComputerLabel As String, ByVal bWakeOnLAN As Boolean, ByVal wakeOnLANSupplied As Boolean, ByVal bReboot As Boolean, ByVal rebootSupplied As Boolean, ByVal bWaitForBootServer As Boolean, ByVal waitForBootServerSupplied As Boolean, ByVal bWaitForImages As WSOSIMDEPLOY, ByVal waitForImagesSupplied As Boolean, ByVal activateTime As Date)
        Me.ReActivateOSInstallationByNameAsync(sessionId, osimTargetComputerLabel, bWakeOnLAN, wakeOnLANSupplied, bReboot, rebootSupplied, bWaitForBootServer, waitForBootServerSupplied, bWaitForImages, waitForImagesSupplied, activateTime, Nothing)
    End Sub
    
End Class
