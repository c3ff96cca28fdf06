' Client-side calls that send SOAP document/literal requests to list, delete and read installation
' requests and parameters for OSIM targets, de-register targets, set a target's MAC address by
' label, list boot images and assign targets to a boot server. Every operation comes in four
' shapes that share one wire call: a blocking method that carries the serialization attributes, a
' Begin/End pair built on BeginInvoke and EndInvoke, and an event-based ...Async pair whose
' private On...OperationCompleted handler turns the base class's completion callback into a
' Completed event. Each shape passes the operation name as a string and an object array in the
' same order as the blocking method's parameters. The base class uses the name to find the
' attributes and the order to place the values into XML elements. Each per-operation callback
' field is filled on the first asynchronous call for that operation and reused after that.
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
    Public Function GetInstallationRequestListByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetLabel As String) As <System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false, NestingLevel:=1),  _
        System.Xml.Serialization.XmlArrayItemAttribute("osimPropertiesArray", IsNullable:=false),  _
        System.Xml.Serialization.XmlArrayAttribute("arrayOfosimInstallationRequestsProperties", IsNullable:=true)> OSIMProperties()()
        ' Invoke finds the attribute metadata by the literal name
        ' "GetInstallationRequestListByName", so the string must stay equal to this method's name.
        ' It serializes the two strings in array order, posts the request to the client's Url and
        ' blocks until the reply arrives. A SOAP fault is thrown as a SoapException instead of
        ' being returned.
        Dim results() As Object = Me.Invoke("GetInstallationRequestListByName", New Object() {sessionId, osimTargetLabel})
        ' results(0) is the return value. Under the nested XmlArrayItem settings, the reply's
        ' arrayOfosimInstallationRequestsProperties element holds osimPropertiesArray children
        ' that each hold osimProperties items. For example, two children of three items each
        ' become a jagged array of two rows of three. A nil outer element gives Nothing, which
        ' CType passes through unchanged.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Function BeginGetInstallationRequestListByName(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' No attributes are needed on this method because BeginInvoke reuses the metadata of the
        ' blocking method named by the string. The returned IAsyncResult must later go to
        ' EndGetInstallationRequestListByName. If callback is not Nothing, it runs when the reply
        ' arrives.
        Return Me.BeginInvoke("GetInstallationRequestListByName", New Object() {sessionId, osimTargetLabel}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetInstallationRequestListByName(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()()
        ' EndInvoke waits if the call is still running and rethrows any failure from it, so errors
        ' appear here and not in the Begin call. The cast of results(0) matches the blocking
        ' method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetInstallationRequestListByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String)
        ' Passes Nothing as userState, so this call cannot later be singled out by a state object,
        ' for example for CancelAsync.
        Me.GetInstallationRequestListByNameAsync(sessionId, osimTargetLabel, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetInstallationRequestListByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal userState As Object)
        ' The completion delegate is created once per client instance and cached in this field, so
        ' later calls reuse the same instance.
        If (Me.GetInstallationRequestListByNameOperationCompleted Is Nothing) Then
            Me.GetInstallationRequestListByNameOperationCompleted = AddressOf Me.OnGetInstallationRequestListByNameOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or an error arrives, the base class calls
        ' the cached delegate through the synchronization context captured at this call, for
        ' example the UI thread of a Windows Forms application. It passes an
        ' InvokeCompletedEventArgs that carries userState back.
        Me.InvokeAsync("GetInstallationRequestListByName", New Object() {sessionId, osimTargetLabel}, Me.GetInstallationRequestListByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Serves as the completion delegate for GetInstallationRequestListByNameAsync. arg is typed
    ''' Object only because the delegate signature requires it; it holds the
    ''' InvokeCompletedEventArgs built by the base class.
    ''' </summary>
    Private Sub OnGetInstallationRequestListByNameOperationCompleted(ByVal arg As Object)
        ' GetInstallationRequestListByNameCompletedEvent is the hidden backing delegate that
        ' Visual Basic creates for the event. It is Nothing when no handler is attached, and then
        ' the outcome is dropped without building event arguments.
        If (Not (Me.GetInstallationRequestListByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed arguments. The
            ' exception from a failed call travels in Error and is not thrown, so handlers must
            ' check Error and Cancelled before they use the returned array.
            RaiseEvent GetInstallationRequestListByNameCompleted(Me, New GetInstallationRequestListByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteOSInstallationRequest(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetMACAddress As String, ByVal irStatus As WSOSIMIRSTATUS)
        ' The call returns nothing, but Invoke still waits for the reply and throws on a SOAP
        ' fault, so finishing without an exception is the only sign of success. The two strings
        ' are marked nullable and go out as nil elements when they are Nothing. irStatus is an
        ' enum value and is written as its member name.
        Me.Invoke("DeleteOSInstallationRequest", New Object() {sessionId, osimTargetMACAddress, irStatus})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteOSInstallationRequest(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal irStatus As WSOSIMIRSTATUS, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array repeats the blocking method's order: sessionId, MAC address, status. Swapping
        ' entries would put values under the wrong XML elements, because the base class maps them
        ' by position.
        Return Me.BeginInvoke("DeleteOSInstallationRequest", New Object() {sessionId, osimTargetMACAddress, irStatus}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteOSInstallationRequest(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke's result array is discarded because the operation returns nothing. The call is
        ' still needed: it completes the operation and rethrows any error.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteOSInstallationRequestAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal irStatus As WSOSIMIRSTATUS)
        ' Forwards with a Nothing userState to the overload that does the work.
        Me.DeleteOSInstallationRequestAsync(sessionId, osimTargetMACAddress, irStatus, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteOSInstallationRequestAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal irStatus As WSOSIMIRSTATUS, ByVal userState As Object)
        ' The same lazy caching as in the other Async methods, but with this operation's own
        ' field, so completions of different operations never share a handler.
        If (Me.DeleteOSInstallationRequestOperationCompleted Is Nothing) Then
            Me.DeleteOSInstallationRequestOperationCompleted = AddressOf Me.OnDeleteOSInstallationRequestOperationCompleted
        End If
        ' Errors that occur during the call are not thrown here. They reach
        ' OnDeleteOSInstallationRequestOperationCompleted through the Error property.
        Me.InvokeAsync("DeleteOSInstallationRequest", New Object() {sessionId, osimTargetMACAddress, irStatus}, Me.DeleteOSInstallationRequestOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base class's completion callback into the DeleteOSInstallationRequestCompleted
    ''' event.
    ''' </summary>
    Private Sub OnDeleteOSInstallationRequestOperationCompleted(ByVal arg As Object)
        ' Skips the work when no handler is attached to the event's backing delegate.
        If (Not (Me.DeleteOSInstallationRequestCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The plain AsyncCompletedEventArgs is enough because there is no result to pass.
            ' Handlers learn of a failure only through Error.
            RaiseEvent DeleteOSInstallationRequestCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteOSInstallationRequestByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetLabel As String, ByVal irStatus As WSOSIMIRSTATUS)
        ' Differs from DeleteOSInstallationRequest only in the second element sent:
        ' osimTargetLabel takes the place of osimTargetMACAddress. The status is still third.
        Me.Invoke("DeleteOSInstallationRequestByName", New Object() {sessionId, osimTargetLabel, irStatus})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteOSInstallationRequestByName(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal irStatus As WSOSIMIRSTATUS, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name string must match the blocking method above so that BeginInvoke finds
        ' its parameter layout.
        Return Me.BeginInvoke("DeleteOSInstallationRequestByName", New Object() {sessionId, osimTargetLabel, irStatus}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteOSInstallationRequestByName(ByVal asyncResult As System.IAsyncResult)
        ' Call exactly once with the IAsyncResult from BeginDeleteOSInstallationRequestByName. Any
        ' server fault surfaces here as an exception.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteOSInstallationRequestByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal irStatus As WSOSIMIRSTATUS)
        ' Forwards with a Nothing userState.
        Me.DeleteOSInstallationRequestByNameAsync(sessionId, osimTargetLabel, irStatus, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteOSInstallationRequestByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal irStatus As WSOSIMIRSTATUS, ByVal userState As Object)
        ' Caches this operation's completion delegate on first use.
        If (Me.DeleteOSInstallationRequestByNameOperationCompleted Is Nothing) Then
            Me.DeleteOSInstallationRequestByNameOperationCompleted = AddressOf Me.OnDeleteOSInstallationRequestByNameOperationCompleted
        End If
        ' The status and label are captured in the array when this line runs, and that array is
        ' the one serialized.
        Me.InvokeAsync("DeleteOSInstallationRequestByName", New Object() {sessionId, osimTargetLabel, irStatus}, Me.DeleteOSInstallationRequestByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteOSInstallationRequestByNameOperationCompleted(ByVal arg As Object)
        ' No handler means nothing is raised and the outcome is lost.
        If (Not (Me.DeleteOSInstallationRequestByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true only when the call was cancelled through the userState given to
            ' the Async overload.
            RaiseEvent DeleteOSInstallationRequestByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeRegisterOSIMComputer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetMACAddress As String)
        ' Sends two nullable strings. Since the method has no return value, Invoke's result array
        ' is ignored, and only a thrown exception signals failure.
        Me.Invoke("DeRegisterOSIMComputer", New Object() {sessionId, osimTargetMACAddress})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeRegisterOSIMComputer(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same call as DeRegisterOSIMComputer without blocking. Pair it with
        ' EndDeRegisterOSIMComputer.
        Return Me.BeginInvoke("DeRegisterOSIMComputer", New Object() {sessionId, osimTargetMACAddress}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeRegisterOSIMComputer(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure from the call started by BeginDeRegisterOSIMComputer.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeRegisterOSIMComputerAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String)
        ' Forwards with a Nothing userState.
        Me.DeRegisterOSIMComputerAsync(sessionId, osimTargetMACAddress, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeRegisterOSIMComputerAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal userState As Object)
        ' Caches the completion delegate once per client instance.
        If (Me.DeRegisterOSIMComputerOperationCompleted Is Nothing) Then
            Me.DeRegisterOSIMComputerOperationCompleted = AddressOf Me.OnDeRegisterOSIMComputerOperationCompleted
        End If
        ' The completion delegate passed here is the cached field, so
        ' DeRegisterOSIMComputerCompleted handlers see every asynchronous call of this operation.
        Me.InvokeAsync("DeRegisterOSIMComputer", New Object() {sessionId, osimTargetMACAddress}, Me.DeRegisterOSIMComputerOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeRegisterOSIMComputerOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing delegate, which Visual Basic creates for the event, before any
        ' work is done.
        If (Not (Me.DeRegisterOSIMComputerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the error, cancellation flag and user state exist for this operation, so no
            ' typed result object is built.
            RaiseEvent DeRegisterOSIMComputerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeRegisterOSIMComputerByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetLabel As String)
        ' Same shape as DeRegisterOSIMComputer, but the second element is osimTargetLabel.
        Me.Invoke("DeRegisterOSIMComputerByName", New Object() {sessionId, osimTargetLabel})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeRegisterOSIMComputerByName(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Array order must match the blocking method's parameters.
        Return Me.BeginInvoke("DeRegisterOSIMComputerByName", New Object() {sessionId, osimTargetLabel}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeRegisterOSIMComputerByName(ByVal asyncResult As System.IAsyncResult)
        ' Completes the asynchronous call and rethrows any failure.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeRegisterOSIMComputerByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String)
        ' Forwards with a Nothing userState.
        Me.DeRegisterOSIMComputerByNameAsync(sessionId, osimTargetLabel, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeRegisterOSIMComputerByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.DeRegisterOSIMComputerByNameOperationCompleted Is Nothing) Then
            Me.DeRegisterOSIMComputerByNameOperationCompleted = AddressOf Me.OnDeRegisterOSIMComputerByNameOperationCompleted
        End If
        ' Returns at once. The outcome arrives through
        ' OnDeRegisterOSIMComputerByNameOperationCompleted.
        Me.InvokeAsync("DeRegisterOSIMComputerByName", New Object() {sessionId, osimTargetLabel}, Me.DeRegisterOSIMComputerByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeRegisterOSIMComputerByNameOperationCompleted(ByVal arg As Object)
        ' Nothing is raised if no handler is attached.
        If (Not (Me.DeRegisterOSIMComputerByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Failures travel in Error and are not thrown.
            RaiseEvent DeRegisterOSIMComputerByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetOSIMComputerMACAddressByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetLabel As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal MACAddress As String)
        ' All three strings are marked nullable, so a MACAddress of Nothing is sent as a nil
        ' element and is not left out. The element order is sessionId, label, then MACAddress,
        ' which follows the array.
        Me.Invoke("SetOSIMComputerMACAddressByName", New Object() {sessionId, osimTargetLabel, MACAddress})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetOSIMComputerMACAddressByName(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal MACAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The three values must appear in the same order as in the blocking method.
        Return Me.BeginInvoke("SetOSIMComputerMACAddressByName", New Object() {sessionId, osimTargetLabel, MACAddress}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetOSIMComputerMACAddressByName(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and rethrows any server fault.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOSIMComputerMACAddressByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal MACAddress As String)
        ' Forwards with a Nothing userState.
        Me.SetOSIMComputerMACAddressByNameAsync(sessionId, osimTargetLabel, MACAddress, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOSIMComputerMACAddressByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal MACAddress As String, ByVal userState As Object)
        ' Caches the completion delegate once per client instance.
        If (Me.SetOSIMComputerMACAddressByNameOperationCompleted Is Nothing) Then
            Me.SetOSIMComputerMACAddressByNameOperationCompleted = AddressOf Me.OnSetOSIMComputerMACAddressByNameOperationCompleted
        End If
        ' The call runs in the background. Its outcome, including errors, arrives through the
        ' handler below.
        Me.InvokeAsync("SetOSIMComputerMACAddressByName", New Object() {sessionId, osimTargetLabel, MACAddress}, Me.SetOSIMComputerMACAddressByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetOSIMComputerMACAddressByNameOperationCompleted(ByVal arg As Object)
        ' The handler is skipped when nobody listens to SetOSIMComputerMACAddressByNameCompleted.
        If (Not (Me.SetOSIMComputerMACAddressByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error tells a handler whether the change was refused, because the operation
            ' returns no value.
            RaiseEvent SetOSIMComputerMACAddressByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSInstallationParameters(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetMACAddress As String) As <System.Xml.Serialization.XmlArrayItemAttribute("osimIRArray", IsNullable:=false),  _
        System.Xml.Serialization.XmlArrayAttribute("osimTargtParameters", IsNullable:=true)> ArrayOfOSIMIRParametersWithDesc()
        ' Invoke blocks until the reply arrives and throws on a SOAP fault.
        Dim results() As Object = Me.Invoke("GetOSInstallationParameters", New Object() {sessionId, osimTargetMACAddress})
        ' results(0) is read from an osimTargtParameters element whose osimIRArray children each
        ' become one ArrayOfOSIMIRParametersWithDesc. This is a single-level array, unlike the
        ' jagged lists in this file. A nil element gives Nothing.
        Return CType(results(0),ArrayOfOSIMIRParametersWithDesc())
    End Function
    
    '''<remarks/>
    Public Function BeginGetOSInstallationParameters(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke uses the attributes of GetOSInstallationParameters, found through this name
        ' string.
        Return Me.BeginInvoke("GetOSInstallationParameters", New Object() {sessionId, osimTargetMACAddress}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetOSInstallationParameters(ByVal asyncResult As System.IAsyncResult) As ArrayOfOSIMIRParametersWithDesc()
        ' Waits for the call if needed, rethrows any failure, then applies the same cast as the
        ' blocking method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),ArrayOfOSIMIRParametersWithDesc())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOSInstallationParametersAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String)
        ' Forwards with a Nothing userState.
        Me.GetOSInstallationParametersAsync(sessionId, osimTargetMACAddress, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOSInstallationParametersAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.GetOSInstallationParametersOperationCompleted Is Nothing) Then
            Me.GetOSInstallationParametersOperationCompleted = AddressOf Me.OnGetOSInstallationParametersOperationCompleted
        End If
        ' The returned array reaches handlers through
        ' GetOSInstallationParametersCompletedEventArgs and is not returned from here.
        Me.InvokeAsync("GetOSInstallationParameters", New Object() {sessionId, osimTargetMACAddress}, Me.GetOSInstallationParametersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOSInstallationParametersOperationCompleted(ByVal arg As Object)
        ' No work is done unless a handler is attached.
        If (Not (Me.GetOSInstallationParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed over, and its first element is the returned array.
            ' When Error is set, that element cannot be relied on.
            RaiseEvent GetOSInstallationParametersCompleted(Me, New GetOSInstallationParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSInstallationParametersByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetLabel As String) As <System.Xml.Serialization.XmlArrayItemAttribute("osimIRArray", IsNullable:=false),  _
        System.Xml.Serialization.XmlArrayAttribute("osimTargtParameters", IsNullable:=true)> ArrayOfOSIMIRParametersWithDesc()
        ' Same reply layout as GetOSInstallationParameters, but the request's second element is
        ' osimTargetLabel.
        Dim results() As Object = Me.Invoke("GetOSInstallationParametersByName", New Object() {sessionId, osimTargetLabel})
        ' Casts results(0) the same way as GetOSInstallationParameters. A nil reply gives Nothing.
        Return CType(results(0),ArrayOfOSIMIRParametersWithDesc())
    End Function
    
    '''<remarks/>
    Public Function BeginGetOSInstallationParametersByName(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string must match the blocking method so that BeginInvoke finds its attributes.
        Return Me.BeginInvoke("GetOSInstallationParametersByName", New Object() {sessionId, osimTargetLabel}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetOSInstallationParametersByName(ByVal asyncResult As System.IAsyncResult) As ArrayOfOSIMIRParametersWithDesc()
        ' Rethrows any failure from the call, otherwise returns the cast first result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),ArrayOfOSIMIRParametersWithDesc())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOSInstallationParametersByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String)
        ' Forwards with a Nothing userState.
        Me.GetOSInstallationParametersByNameAsync(sessionId, osimTargetLabel, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOSInstallationParametersByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal userState As Object)
        ' Caches the completion delegate once per client instance.
        If (Me.GetOSInstallationParametersByNameOperationCompleted Is Nothing) Then
            Me.GetOSInstallationParametersByNameOperationCompleted = AddressOf Me.OnGetOSInstallationParametersByNameOperationCompleted
        End If
        ' The outcome arrives through OnGetOSInstallationParametersByNameOperationCompleted.
        Me.InvokeAsync("GetOSInstallationParametersByName", New Object() {sessionId, osimTargetLabel}, Me.GetOSInstallationParametersByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOSInstallationParametersByNameOperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached.
        If (Not (Me.GetOSInstallationParametersByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw Results together with the error, cancellation flag and user state.
            RaiseEvent GetOSInstallationParametersByNameCompleted(Me, New GetOSInstallationParametersByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetBootImagesListResponse", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBootImageList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal bootservername As String) As <System.Xml.Serialization.XmlArrayItemAttribute("osimPropertiesArray", IsNullable:=false),  _
        System.Xml.Serialization.XmlArrayAttribute("osimImageProps", IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false, NestingLevel:=1)> OSIMProperties()()
        ' ResponseElementName makes the client expect a reply wrapper named
        ' GetBootImagesListResponse instead of the default GetBootImageListResponse. A reply that
        ' uses any other wrapper name fails to deserialize. isBootServerSupplied is a Boolean and
        ' is always sent. bootservername goes out as a nil element when it is Nothing.
        Dim results() As Object = Me.Invoke("GetBootImageList", New Object() {sessionId, isBootServerSupplied, bootservername})
        ' The unnested XmlArrayItem names each row osimPropertiesArray, and the NestingLevel 1
        ' item names each entry osimProperties. The order of the attributes does not matter, so
        ' the result has the same jagged shape as the installation request list.
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Function BeginGetBootImageList(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootservername As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order must match GetBootImageList: session, flag, server name.
        Return Me.BeginInvoke("GetBootImageList", New Object() {sessionId, isBootServerSupplied, bootservername}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetBootImageList(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()()
        ' Completes the call, rethrows any failure and casts the jagged result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),OSIMProperties()())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBootImageListAsync(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootservername As String)
        ' Forwards with a Nothing userState.
        Me.GetBootImageListAsync(sessionId, isBootServerSupplied, bootservername, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBootImageListAsync(ByVal sessionId As String, ByVal isBootServerSupplied As Boolean, ByVal bootservername As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.GetBootImageListOperationCompleted Is Nothing) Then
            Me.GetBootImageListOperationCompleted = AddressOf Me.OnGetBootImageListOperationCompleted
        End If
        ' The Boolean is boxed into the array together with the two strings.
        Me.InvokeAsync("GetBootImageList", New Object() {sessionId, isBootServerSupplied, bootservername}, Me.GetBootImageListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBootImageListOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.GetBootImageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed whole, so handlers see the jagged array as its first element.
            RaiseEvent GetBootImageListCompleted(Me, New GetBootImageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub AssignOSIMTargetsToBootServer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal bootServer As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
        System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal osimTargetMACAddress() As String)
        ' The XmlArrayItem attribute names each MAC address element stringElements inside a
        ' wrapper named after the parameter. For example, two addresses become two stringElements
        ' children. A Nothing array is sent as nil because of IsNullable, and an empty array sends
        ' an empty wrapper.
        Me.Invoke("AssignOSIMTargetsToBootServer", New Object() {sessionId, bootServer, osimTargetMACAddress})
    End Sub
    
    '''<remarks/>
    Public Function BeginAssignOSIMTargetsToBootServer(ByVal sessionId As String, ByVal bootServer As String, ByVal osimTargetMACAddress() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array is placed in the argument list as one element and is serialized as the third
        ' parameter.
        Return Me.BeginInvoke("AssignOSIMTargetsToBootServer", New Object() {sessionId, bootServer, osimTargetMACAddress}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndAssignOSIMTargetsToBootServer(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and rethrows any failure.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssignOSIMTargetsToBootServerAsync(ByVal sessionId As String, ByVal bootServer As String, ByVal osimTargetMACAddress() As String)
        ' Forwards with a Nothing userState.
        Me.AssignOSIMTargetsToBootServerAsync(sessionId, bootServer, osimTargetMACAddress, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AssignOSIMTargetsToBootServerAsync(ByVal sessionId As String, ByVal bootServer As String, ByVal osimTargetMACAddress() As String, ByVal userState As Object)
        ' Caches the completion delegate once per client instance.
        If (Me.AssignOSIMTargetsToBootServerOperationCompleted Is Nothing) Then
            Me.AssignOSIMTargetsToBootServerOperationCompleted = AddressOf Me.OnAssignOSIMTargetsToBootServerOperationCompleted
        End If
        ' The address array is read when the request is serialized, so changing it after this call
        ' can affect what is sent.
        Me.InvokeAsync("AssignOSIMTargetsToBootServer", New Object() {sessionId, bootServer, osimTargetMACAddress}, Me.AssignOSIMTargetsToBootServerOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssignOSIMTargetsToBootServerOperationCompleted(ByVal arg As Object)
        ' Skipped when nobody handles AssignOSIMTargetsToBootServerCompleted.
        If (Not (Me.AssignOSIMTargetsToBootServerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There is no result to pass, so only the error, cancellation flag and user state
            ' reach handlers.
            RaiseEvent AssignOSIMTargetsToBootServerCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
