Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkAssetJobsToUnit(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal unitObjectType As UnitObjectType, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal arrayOfAssetJobIds() As String)
        ' Invoke blocks until the response arrives. It matches the four values to the request
        ' elements by position, so the array order must follow the parameter list. The operation
        ' returns nothing, so an exception from a SOAP fault or transport error is the only sign
        ' of failure. Each id is written as a "stringElements" item inside the array wrapper. A
        ' Nothing array goes out as a nil wrapper, while an empty array goes out as an empty one.
        Me.Invoke("LinkAssetJobsToUnit", New Object() {sessionId, unitObjectType, unitId, arrayOfAssetJobIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkAssetJobsToUnit(ByVal sessionId As String, ByVal unitObjectType As UnitObjectType, ByVal unitId As String, ByVal arrayOfAssetJobIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once without waiting for the server. The IAsyncResult must later be handed to
        ' EndLinkAssetJobsToUnit, because errors from the call are reported only there.
        Return Me.BeginInvoke("LinkAssetJobsToUnit", New Object() {sessionId, unitObjectType, unitId, arrayOfAssetJobIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkAssetJobsToUnit(ByVal asyncResult As System.IAsyncResult)
        ' Waits for the call if it is still running and rethrows any fault it raised. The returned
        ' array is discarded because this operation has no outputs.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkAssetJobsToUnitAsync(ByVal sessionId As String, ByVal unitObjectType As UnitObjectType, ByVal unitId As String, ByVal arrayOfAssetJobIds() As String)
        ' Forwards with Nothing as userState, so handlers of LinkAssetJobsToUnitCompleted cannot
        ' tell overlapping calls apart.
        Me.LinkAssetJobsToUnitAsync(sessionId, unitObjectType, unitId, arrayOfAssetJobIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkAssetJobsToUnitAsync(ByVal sessionId As String, ByVal unitObjectType As UnitObjectType, ByVal unitId As String, ByVal arrayOfAssetJobIds() As String, ByVal userState As Object)
        ' The completion delegate is built on the first async call and kept in this field for
        ' every later call on the same instance.
        If (Me.LinkAssetJobsToUnitOperationCompleted Is Nothing) Then
            Me.LinkAssetJobsToUnitOperationCompleted = AddressOf Me.OnLinkAssetJobsToUnitOperationCompleted
        End If
        ' Returns immediately. When the call ends, the base class passes an
        ' InvokeCompletedEventArgs to the stored delegate through the synchronization context
        ' captured at this call.
        Me.InvokeAsync("LinkAssetJobsToUnit", New Object() {sessionId, unitObjectType, unitId, arrayOfAssetJobIds}, Me.LinkAssetJobsToUnitOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkAssetJobsToUnitOperationCompleted(ByVal arg As Object)
        ' The event is raised only if a handler is attached; otherwise the outcome, errors
        ' included, is dropped. Plain AsyncCompletedEventArgs is enough because there are no
        ' results to carry, so handlers learn of a failure only from Error and Cancelled.
        If (Not (Me.LinkAssetJobsToUnitCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LinkAssetJobsToUnitCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkAssetJobsToUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal arrayOfAssetJobIds() As String)
        ' The group form sends three values and has no unitObjectType. The ids use the same
        ' "stringElements" item layout, with the same nil versus empty distinction.
        Me.Invoke("LinkAssetJobsToUnitGroup", New Object() {sessionId, unitGroupId, arrayOfAssetJobIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkAssetJobsToUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal arrayOfAssetJobIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult must go to EndLinkAssetJobsToUnitGroup, where any error from the call
        ' is raised.
        Return Me.BeginInvoke("LinkAssetJobsToUnitGroup", New Object() {sessionId, unitGroupId, arrayOfAssetJobIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkAssetJobsToUnitGroup(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkAssetJobsToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal arrayOfAssetJobIds() As String)
        Me.LinkAssetJobsToUnitGroupAsync(sessionId, unitGroupId, arrayOfAssetJobIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkAssetJobsToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal arrayOfAssetJobIds() As String, ByVal userState As Object)
        If (Me.LinkAssetJobsToUnitGroupOperationCompleted Is Nothing) Then
            ' This delegate field is separate from the one for LinkAssetJobsToUnit, so each
            ' operation raises its own completed event.
            Me.LinkAssetJobsToUnitGroupOperationCompleted = AddressOf Me.OnLinkAssetJobsToUnitGroupOperationCompleted
        End If
        Me.InvokeAsync("LinkAssetJobsToUnitGroup", New Object() {sessionId, unitGroupId, arrayOfAssetJobIds}, Me.LinkAssetJobsToUnitGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkAssetJobsToUnitGroupOperationCompleted(ByVal arg As Object)
        ' Follows the same pattern as the unit form: the event fires only when a handler is
        ' attached, and it carries just Error, Cancelled and UserState.
        If (Not (Me.LinkAssetJobsToUnitGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LinkAssetJobsToUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
    
