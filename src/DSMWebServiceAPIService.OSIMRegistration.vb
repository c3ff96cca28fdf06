Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateOSIMComputer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createOSIMComputerProperties As CreateOSIMComputerProperties) As <System.Xml.Serialization.XmlElementAttribute("computerId", IsNullable:=true)> String
        ' Like CreateComputer, the reply is the new computer's id in a computerId element.
        Dim results() As Object = Me.Invoke("CreateOSIMComputer", New Object() {sessionId, createOSIMComputerProperties})
        ' results(0) is the deserialized computerId element; because the return value is marked
        ' IsNullable, a nil element in the reply comes back as Nothing rather than an empty
        ' string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateOSIMComputer(ByVal sessionId As String, ByVal createOSIMComputerProperties As CreateOSIMComputerProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once; the name string must match CreateOSIMComputer exactly so the base class
        ' can find that method's SOAP and XML metadata, and the two values must keep its parameter
        ' order.
        Return Me.BeginInvoke("CreateOSIMComputer", New Object() {sessionId, createOSIMComputerProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateOSIMComputer(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the call begun by BeginCreateOSIMComputer and rethrows any fault from it, so a
        ' failed request surfaces here and not in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As in the synchronous method, the single-element result array holds the computer id or
        ' Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateOSIMComputerAsync(ByVal sessionId As String, ByVal createOSIMComputerProperties As CreateOSIMComputerProperties)
        ' Forwards with Nothing as user state, so several such calls may be pending together but
        ' none can be told apart by UserState.
        Me.CreateOSIMComputerAsync(sessionId, createOSIMComputerProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateOSIMComputerAsync(ByVal sessionId As String, ByVal createOSIMComputerProperties As CreateOSIMComputerProperties, ByVal userState As Object)
        ' The completion delegate is created on the first async call and kept in this field, so
        ' every later call on this instance reuses the same delegate and no new one is allocated
        ' per request.
        If (Me.CreateOSIMComputerOperationCompleted Is Nothing) Then
            Me.CreateOSIMComputerOperationCompleted = AddressOf Me.OnCreateOSIMComputerOperationCompleted
        End If
        ' Returns without waiting; a failure is never thrown here and reaches callers only as
        ' Error in the completed event.
        Me.InvokeAsync("CreateOSIMComputer", New Object() {sessionId, createOSIMComputerProperties}, Me.CreateOSIMComputerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs as the callback passed to InvokeAsync and turns the base class's generic completion
    ''' data into the typed event.
    ''' </summary>
    Private Sub OnCreateOSIMComputerOperationCompleted(ByVal arg As Object)
        ' Reads the event's backing field so that nothing is cast or allocated when no handler is
        ' attached.
        If (Not (Me.CreateOSIMComputerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the void operations in this class, Results is forwarded as well, because this
            ' operation returns the new computer's id.
            RaiseEvent CreateOSIMComputerCompleted(Me, New CreateOSIMComputerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub RegisterComputerWithOSIM(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetMACAddress As String)
        ' The counterpart of DeRegisterOSIMComputer: the target is named by its MAC address.
        Me.Invoke("RegisterComputerWithOSIM", New Object() {sessionId, osimTargetMACAddress})
    End Sub
    
    '''<remarks/>
    Public Function BeginRegisterComputerWithOSIM(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The MAC address string is passed through as given; no format check happens before it is
        ' serialized.
        Return Me.BeginInvoke("RegisterComputerWithOSIM", New Object() {sessionId, osimTargetMACAddress}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndRegisterComputerWithOSIM(ByVal asyncResult As System.IAsyncResult)
        ' The operation returns nothing, so the result array is ignored; the call only waits for
        ' completion and rethrows a fault.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RegisterComputerWithOSIMAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String)
        ' Nothing as user state means this call cannot be cancelled on its own.
        Me.RegisterComputerWithOSIMAsync(sessionId, osimTargetMACAddress, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RegisterComputerWithOSIMAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal userState As Object)
        If (Me.RegisterComputerWithOSIMOperationCompleted Is Nothing) Then
            ' Filled on first use and reused afterwards, just as for CreateOSIMComputer.
            Me.RegisterComputerWithOSIMOperationCompleted = AddressOf Me.OnRegisterComputerWithOSIMOperationCompleted
        End If
        ' Two values, in the same order as the parameters of RegisterComputerWithOSIM.
        Me.InvokeAsync("RegisterComputerWithOSIM", New Object() {sessionId, osimTargetMACAddress}, Me.RegisterComputerWithOSIMOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same relay as for CreateOSIMComputer, but with no result to forward.
    ''' </summary>
    Private Sub OnRegisterComputerWithOSIMOperationCompleted(ByVal arg As Object)
        If (Not (Me.RegisterComputerWithOSIMCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A plain AsyncCompletedEventArgs is enough here because the operation returns no
            ' data; handlers check Error to learn of a failure.
            RaiseEvent RegisterComputerWithOSIMCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub RegisterComputerWithOSIMByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetLabel As String)
        ' Same shape as RegisterComputerWithOSIM, except that the target is given by label;
        ' success is shown only by the absence of an exception.
        Me.Invoke("RegisterComputerWithOSIMByName", New Object() {sessionId, osimTargetLabel})
    End Sub
    
    '''<remarks/>
    Public Function BeginRegisterComputerWithOSIMByName(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string selects RegisterComputerWithOSIMByName's metadata, so the label is sent
        ' under that method's osimTargetLabel element.
        Return Me.BeginInvoke("RegisterComputerWithOSIMByName", New Object() {sessionId, osimTargetLabel}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndRegisterComputerWithOSIMByName(ByVal asyncResult As System.IAsyncResult)
        ' Blocks until the Begin call ends and rethrows any error from it.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RegisterComputerWithOSIMByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String)
        ' Forwards with Nothing as user state.
        Me.RegisterComputerWithOSIMByNameAsync(sessionId, osimTargetLabel, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RegisterComputerWithOSIMByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal userState As Object)
        ' The completion delegate is cached in this field after the first call on the instance.
        If (Me.RegisterComputerWithOSIMByNameOperationCompleted Is Nothing) Then
            ' OnRegisterComputerWithOSIMByNameOperationCompleted stands in DSMWebServiceAPIService.OSInstallation.vb.
            Me.RegisterComputerWithOSIMByNameOperationCompleted = AddressOf Me.OnRegisterComputerWithOSIMByNameOperationCompleted
        End If
        ' Errors are delivered through the completed event, never thrown from this line.
        Me.InvokeAsync("RegisterComputerWithOSIMByName", New Object() {sessionId, osimTargetLabel}, Me.RegisterComputerWithOSIMByNameOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub AssignOSIMTargetsToBootServerByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal bootServer As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
        System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal osimTargetComputerLabel() As String)
        ' As AssignOSIMTargetsToBootServer, with the targets named by their labels.
        Me.Invoke("AssignOSIMTargetsToBootServerByName", New Object() {sessionId, bootServer, osimTargetComputerLabel})
    End Sub
    
    '''<remarks/>
    Public Function BeginAssignOSIMTargetsToBootServerByName(ByVal sessionId As String, ByVal bootServer As String, ByVal osimTargetComputerLabel() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The whole label array travels as one entry of the argument array and is serialized as a
        ' wrapper element with one stringElements child per label, so an empty array sends an
        ' empty wrapper and Nothing sends a nil element.
        Return Me.BeginInvoke("AssignOSIMTargetsToBootServerByName", New Object() {sessionId, bootServer, osimTargetComputerLabel}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndAssignOSIMTargetsToBootServerByName(ByVal asyncResult As System.IAsyncResult)
        ' No result is read; any fault from the service is rethrown here.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssignOSIMTargetsToBootServerByNameAsync(ByVal sessionId As String, ByVal bootServer As String, ByVal osimTargetComputerLabel() As String)
        ' Forwards with Nothing as user state, so the call has no handle for CancelAsync.
        Me.AssignOSIMTargetsToBootServerByNameAsync(sessionId, bootServer, osimTargetComputerLabel, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssignOSIMTargetsToBootServerByNameAsync(ByVal sessionId As String, ByVal bootServer As String, ByVal osimTargetComputerLabel() As String, ByVal userState As Object)
        If (Me.AssignOSIMTargetsToBootServerByNameOperationCompleted Is Nothing) Then
            ' Created once per instance and reused by every later assignment call.
            Me.AssignOSIMTargetsToBootServerByNameOperationCompleted = AddressOf Me.OnAssignOSIMTargetsToBootServerByNameOperationCompleted
        End If
        ' Three values, in the synchronous method's parameter order, with the label array kept as
        ' a single element.
        Me.InvokeAsync("AssignOSIMTargetsToBootServerByName", New Object() {sessionId, bootServer, osimTargetComputerLabel}, Me.AssignOSIMTargetsToBootServerByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays completion of the assignment to its event, following the same pattern as the other
    ''' handlers.
    ''' </summary>
    Private Sub OnAssignOSIMTargetsToBootServerByNameOperationCompleted(ByVal arg As Object)
        ' Skips all work when nothing is subscribed to
        ' AssignOSIMTargetsToBootServerByNameCompleted.
        If (Not (Me.AssignOSIMTargetsToBootServerByNameCompletedEvent) Is Nothing) Then
            ' The base class hands its callbacks an InvokeCompletedEventArgs, so this cast holds
            ' for calls started by InvokeAsync above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error, Cancelled and UserState are forwarded, since the operation returns
            ' nothing.
            RaiseEvent AssignOSIMTargetsToBootServerByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
