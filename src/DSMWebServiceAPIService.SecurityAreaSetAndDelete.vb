Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityArea(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaUUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSecurityAreaProperties As SetSecurityAreaProperties)
        ' Blocks until the reply arrives; the three values are matched to the wrapped request
        ' elements by position, so the array must stay in the order sessionId, securityAreaUUID,
        ' setSecurityAreaProperties, and a Nothing value goes out as an xsi:nil element.
        Me.Invoke("SetSecurityArea", New Object() {sessionId, securityAreaUUID, setSecurityAreaProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSecurityArea(ByVal sessionId As String, ByVal securityAreaUUID As String, ByVal setSecurityAreaProperties As SetSecurityAreaProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same positional array as SetSecurityArea but returns at once; the IAsyncResult
        ' it hands back is what EndSetSecurityArea needs.
        Return Me.BeginInvoke("SetSecurityArea", New Object() {sessionId, securityAreaUUID, setSecurityAreaProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSecurityArea(ByVal asyncResult As System.IAsyncResult)
        ' The reply carries no values, so the EndInvoke result is discarded, and this call serves
        ' only to finish the request and rethrow any fault.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityAreaAsync(ByVal sessionId As String, ByVal securityAreaUUID As String, ByVal setSecurityAreaProperties As SetSecurityAreaProperties)
        ' Uses a Nothing user state, so handlers cannot use UserState to tell overlapping calls
        ' started here apart.
        Me.SetSecurityAreaAsync(sessionId, securityAreaUUID, setSecurityAreaProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityAreaAsync(ByVal sessionId As String, ByVal securityAreaUUID As String, ByVal setSecurityAreaProperties As SetSecurityAreaProperties, ByVal userState As Object)
        ' The completion delegate is created lazily on the first call and then kept in the field,
        ' so every later call on this instance reuses the same delegate.
        If (Me.SetSecurityAreaOperationCompleted Is Nothing) Then
            Me.SetSecurityAreaOperationCompleted = AddressOf Me.OnSetSecurityAreaOperationCompleted
        End If
        ' When the call finishes, the framework calls OnSetSecurityAreaOperationCompleted through
        ' the stored delegate and passes userState along.
        Me.InvokeAsync("SetSecurityArea", New Object() {sessionId, securityAreaUUID, setSecurityAreaProperties}, Me.SetSecurityAreaOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSecurityAreaOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing while no handler is attached, and in that case the
        ' outcome, including any error, is dropped.
        If (Not (Me.SetSecurityAreaCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object, so this
            ' cast recovers it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation returns no values, so Results is left out and only Error, Cancelled
            ' and UserState reach the handler.
            RaiseEvent SetSecurityAreaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSecurityAreaResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityAreaByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSecurityAreaProperties As SetSecurityAreaProperties)
        ' This is the same request shape as SetSecurityArea, but the area is identified by name,
        ' and the attribute expects the reply wrapped in SetSecurityAreaResponseByName rather than
        ' a default name.
        Me.Invoke("SetSecurityAreaByName", New Object() {sessionId, securityAreaName, setSecurityAreaProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSecurityAreaByName(ByVal sessionId As String, ByVal securityAreaName As String, ByVal setSecurityAreaProperties As SetSecurityAreaProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once; finish the call with EndSetSecurityAreaByName.
        Return Me.BeginInvoke("SetSecurityAreaByName", New Object() {sessionId, securityAreaName, setSecurityAreaProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSecurityAreaByName(ByVal asyncResult As System.IAsyncResult)
        ' There is no return value, so this only completes the call and rethrows a fault from the
        ' service.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityAreaByNameAsync(ByVal sessionId As String, ByVal securityAreaName As String, ByVal setSecurityAreaProperties As SetSecurityAreaProperties)
        ' Forwards to the overload below with a Nothing user state.
        Me.SetSecurityAreaByNameAsync(sessionId, securityAreaName, setSecurityAreaProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityAreaByNameAsync(ByVal sessionId As String, ByVal securityAreaName As String, ByVal setSecurityAreaProperties As SetSecurityAreaProperties, ByVal userState As Object)
        ' The delegate is created once per instance and is separate from the SetSecurityArea
        ' delegate, so each operation routes to its own handler.
        If (Me.SetSecurityAreaByNameOperationCompleted Is Nothing) Then
            Me.SetSecurityAreaByNameOperationCompleted = AddressOf Me.OnSetSecurityAreaByNameOperationCompleted
        End If
        ' The completion is routed to OnSetSecurityAreaByNameOperationCompleted.
        Me.InvokeAsync("SetSecurityAreaByName", New Object() {sessionId, securityAreaName, setSecurityAreaProperties}, Me.SetSecurityAreaByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSecurityAreaByNameOperationCompleted(ByVal arg As Object)
        ' With no subscriber the completion is ignored.
        If (Not (Me.SetSecurityAreaByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the status fields are forwarded, because the reply has no results.
            RaiseEvent SetSecurityAreaByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteSecurityAreasResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteSecurityAreasByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal areaNames() As String)
        ' areaNames is sent as one wrapper with a stringElements child per name, so {"A","B"}
        ' yields two children; Nothing is sent as xsi:nil and an empty array as an empty wrapper;
        ' the reply must be wrapped in DeleteSecurityAreasResponseByName.
        Me.Invoke("DeleteSecurityAreasByName", New Object() {sessionId, areaNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteSecurityAreasByName(ByVal sessionId As String, ByVal areaNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same two-element argument array as the blocking call.
        Return Me.BeginInvoke("DeleteSecurityAreasByName", New Object() {sessionId, areaNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteSecurityAreasByName(ByVal asyncResult As System.IAsyncResult)
        ' A fault from the delete is rethrown here, not in BeginDeleteSecurityAreasByName.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSecurityAreasByNameAsync(ByVal sessionId As String, ByVal areaNames() As String)
        ' Passes Nothing as the user state.
        Me.DeleteSecurityAreasByNameAsync(sessionId, areaNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSecurityAreasByNameAsync(ByVal sessionId As String, ByVal areaNames() As String, ByVal userState As Object)
        ' The delegate is built on first use and then reused.
        If (Me.DeleteSecurityAreasByNameOperationCompleted Is Nothing) Then
            Me.DeleteSecurityAreasByNameOperationCompleted = AddressOf Me.OnDeleteSecurityAreasByNameOperationCompleted
        End If
        ' The completion arrives in OnDeleteSecurityAreasByNameOperationCompleted.
        Me.InvokeAsync("DeleteSecurityAreasByName", New Object() {sessionId, areaNames}, Me.DeleteSecurityAreasByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSecurityAreasByNameOperationCompleted(ByVal arg As Object)
        ' Without handlers, a failed delete goes unreported.
        If (Not (Me.DeleteSecurityAreasByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler learns of a failure only through Error, since there are no results to
            ' read.
            RaiseEvent DeleteSecurityAreasByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
