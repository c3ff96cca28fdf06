' A SOAP client for linking security profiles and security areas, setting and reading ownership of
' security objects, and reading an object's permissions string. Each remote operation is offered
' in three calling styles that end in the same base-class machinery: a blocking call through
' Invoke, a Begin/End pair built on IAsyncResult, and an event-based Async call that reports
' through a Completed event. Every style packs its arguments into an object array in the order of
' the wrapped request element, and the base class serializes them according to the attributes on
' the blocking method. Each event-based operation keeps a delegate field that is created lazily
' and shared by all of that operation's calls on the instance. A Begin call must be finished by
' passing its IAsyncResult to the matching End method, which returns the result or rethrows the
' failure.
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
    Public Overloads Sub UnlinkSecurityAreasFromSecurityProfileByNameAsync(ByVal sessionId As String, ByVal securityProfileName As String, ByVal securityAreasNames() As String, ByVal userState As Object)
        ' The completion delegate is built only on the first event-based call and reused
        ' afterwards, so repeated calls on one instance do not allocate a new delegate each time.
        If (Me.UnlinkSecurityAreasFromSecurityProfileByNameOperationCompleted Is Nothing) Then
            Me.UnlinkSecurityAreasFromSecurityProfileByNameOperationCompleted = AddressOf Me.OnUnlinkSecurityAreasFromSecurityProfileByNameOperationCompleted
        End If
        ' The base class matches this call to its blocking counterpart by operation name, so the
        ' array must list sessionId, the profile name and the area names in that order. userState
        ' comes back unchanged in the Completed event, which lets a caller tell overlapping calls
        ' apart. The base class expects a distinct userState for each call that is pending at the
        ' same time.
        Me.InvokeAsync("UnlinkSecurityAreasFromSecurityProfileByName", New Object() {sessionId, securityProfileName, securityAreasNames}, Me.UnlinkSecurityAreasFromSecurityProfileByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this handler when the request started by InvokeAsync finishes, whether
    ''' it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnUnlinkSecurityAreasFromSecurityProfileByNameOperationCompleted(ByVal arg As Object)
        ' The backing event field is Nothing while no handler is attached. In that case the
        ' outcome, including any error, is dropped without notice.
        If (Not (Me.UnlinkSecurityAreasFromSecurityProfileByNameCompletedEvent) Is Nothing) Then
            ' The base class always hands this delegate an InvokeCompletedEventArgs, so the cast
            ' from Object holds for every call made through InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation returns nothing, so the Results array is not used. Only Error,
            ' Cancelled and UserState are forwarded, and a subscriber must check Error before it
            ' treats the unlink as done.
            RaiseEvent UnlinkSecurityAreasFromSecurityProfileByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSecurityProfilesToSecurityArea(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaUUID As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityProfileUUIDs() As String)
        ' Blocks until the server responds. A SOAP fault or transport failure surfaces as an
        ' exception from Invoke. The returned array is ignored because the operation has no
        ' result. Because every parameter is marked IsNullable, a Nothing value is sent as an
        ' explicit nil element rather than being left out, and each UUID in the array becomes a
        ' stringElements item.
        Me.Invoke("LinkSecurityProfilesToSecurityArea", New Object() {sessionId, securityAreaUUID, securityProfileUUIDs})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSecurityProfilesToSecurityArea(ByVal sessionId As String, ByVal securityAreaUUID As String, ByVal securityProfileUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. When the response arrives, callback runs with
        ' an IAsyncResult whose AsyncState is asyncState. The returned handle is what
        ' EndLinkSecurityProfilesToSecurityArea needs.
        Return Me.BeginInvoke("LinkSecurityProfilesToSecurityArea", New Object() {sessionId, securityAreaUUID, securityProfileUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSecurityProfilesToSecurityArea(ByVal asyncResult As System.IAsyncResult)
        ' Waits if the request has not finished yet, and rethrows any fault the server or
        ' transport raised. This is the only point where a Begin-style caller learns that the link
        ' failed.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSecurityProfilesToSecurityAreaAsync(ByVal sessionId As String, ByVal securityAreaUUID As String, ByVal securityProfileUUIDs() As String)
        ' Passes Nothing as userState. A caller that starts several of these calls at once should
        ' use the other overload with its own state objects.
        Me.LinkSecurityProfilesToSecurityAreaAsync(sessionId, securityAreaUUID, securityProfileUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSecurityProfilesToSecurityAreaAsync(ByVal sessionId As String, ByVal securityAreaUUID As String, ByVal securityProfileUUIDs() As String, ByVal userState As Object)
        ' The delegate is shared by every event-based call of this operation on the instance and
        ' is created once.
        If (Me.LinkSecurityProfilesToSecurityAreaOperationCompleted Is Nothing) Then
            Me.LinkSecurityProfilesToSecurityAreaOperationCompleted = AddressOf Me.OnLinkSecurityProfilesToSecurityAreaOperationCompleted
        End If
        ' Example: sessionId "s", area UUID "a1" and profile UUIDs {"p1","p2"} are packed as {"s",
        ' "a1", {"p1","p2"}}, the same order the blocking method declares.
        Me.InvokeAsync("LinkSecurityProfilesToSecurityArea", New Object() {sessionId, securityAreaUUID, securityProfileUUIDs}, Me.LinkSecurityProfilesToSecurityAreaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after the asynchronous link finishes and turns the base-class result into the public
    ''' LinkSecurityProfilesToSecurityAreaCompleted event.
    ''' </summary>
    Private Sub OnLinkSecurityProfilesToSecurityAreaOperationCompleted(ByVal arg As Object)
        ' Without a subscriber there is no one to report to, so nothing is raised.
        If (Not (Me.LinkSecurityProfilesToSecurityAreaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Success and failure both arrive through this event. Error is set when the server
            ' returned a fault, and Cancelled is set when the call was cancelled before it
            ' completed.
            RaiseEvent LinkSecurityProfilesToSecurityAreaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSecurityProfilesFromSecurityArea(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaUUID As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityProfileUUIDs() As String)
        ' Blocking removal of the listed profiles from the area identified by UUID. The request
        ' has the same shape as the link call and differs only in the operation name the base
        ' class sends.
        Me.Invoke("UnlinkSecurityProfilesFromSecurityArea", New Object() {sessionId, securityAreaUUID, securityProfileUUIDs})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSecurityProfilesFromSecurityArea(ByVal sessionId As String, ByVal securityAreaUUID As String, ByVal securityProfileUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The arguments are packed in the same order as the blocking call, so the server sees an
        ' identical request whichever style is used.
        Return Me.BeginInvoke("UnlinkSecurityProfilesFromSecurityArea", New Object() {sessionId, securityAreaUUID, securityProfileUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSecurityProfilesFromSecurityArea(ByVal asyncResult As System.IAsyncResult)
        ' Must receive the handle returned by BeginUnlinkSecurityProfilesFromSecurityArea. Errors
        ' raised during the call appear here as exceptions.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSecurityProfilesFromSecurityAreaAsync(ByVal sessionId As String, ByVal securityAreaUUID As String, ByVal securityProfileUUIDs() As String)
        ' Forwards to the four-argument overload with no caller state.
        Me.UnlinkSecurityProfilesFromSecurityAreaAsync(sessionId, securityAreaUUID, securityProfileUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSecurityProfilesFromSecurityAreaAsync(ByVal sessionId As String, ByVal securityAreaUUID As String, ByVal securityProfileUUIDs() As String, ByVal userState As Object)
        ' The delegate field is created on demand so the handler is bound only once per instance.
        If (Me.UnlinkSecurityProfilesFromSecurityAreaOperationCompleted Is Nothing) Then
            Me.UnlinkSecurityProfilesFromSecurityAreaOperationCompleted = AddressOf Me.OnUnlinkSecurityProfilesFromSecurityAreaOperationCompleted
        End If
        ' The completion delegate and userState go to the base class, which calls
        ' OnUnlinkSecurityProfilesFromSecurityAreaOperationCompleted when the response or failure
        ' arrives.
        Me.InvokeAsync("UnlinkSecurityProfilesFromSecurityArea", New Object() {sessionId, securityAreaUUID, securityProfileUUIDs}, Me.UnlinkSecurityProfilesFromSecurityAreaOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base-class completion into the public unlink event, carrying only status
    ''' because the operation returns no data.
    ''' </summary>
    Private Sub OnUnlinkSecurityProfilesFromSecurityAreaOperationCompleted(ByVal arg As Object)
        ' The event field is checked before the args are cast, so with no subscriber the
        ' completion is ignored.
        If (Not (Me.UnlinkSecurityProfilesFromSecurityAreaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers read Error to find out whether the unlink took effect, since no result
            ' value is delivered.
            RaiseEvent UnlinkSecurityProfilesFromSecurityAreaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSecurityProfilesToSecurityAreaByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityProfileNames() As String)
        ' Same shape as LinkSecurityProfilesToSecurityArea, but the area and profiles are named
        ' rather than identified by UUID. Any name matching is done by the server, not here. Each
        ' profile name is sent as a stringElements item.
        Me.Invoke("LinkSecurityProfilesToSecurityAreaByName", New Object() {sessionId, securityAreaName, securityProfileNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSecurityProfilesToSecurityAreaByName(ByVal sessionId As String, ByVal securityAreaName As String, ByVal securityProfileNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the name-based link without blocking. The caller keeps the returned IAsyncResult
        ' to finish it with EndLinkSecurityProfilesToSecurityAreaByName.
        Return Me.BeginInvoke("LinkSecurityProfilesToSecurityAreaByName", New Object() {sessionId, securityAreaName, securityProfileNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSecurityProfilesToSecurityAreaByName(ByVal asyncResult As System.IAsyncResult)
        ' Completes the Begin call and surfaces any server fault, for example one the server
        ' raises for a name it cannot resolve, as an exception.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSecurityProfilesToSecurityAreaByNameAsync(ByVal sessionId As String, ByVal securityAreaName As String, ByVal securityProfileNames() As String)
        ' Uses Nothing as userState. Choose the four-argument form to correlate several
        ' overlapping calls.
        Me.LinkSecurityProfilesToSecurityAreaByNameAsync(sessionId, securityAreaName, securityProfileNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSecurityProfilesToSecurityAreaByNameAsync(ByVal sessionId As String, ByVal securityAreaName As String, ByVal securityProfileNames() As String, ByVal userState As Object)
        ' The completion delegate for this operation is bound once and reused by every later
        ' event-based call.
        If (Me.LinkSecurityProfilesToSecurityAreaByNameOperationCompleted Is Nothing) Then
            Me.LinkSecurityProfilesToSecurityAreaByNameOperationCompleted = AddressOf Me.OnLinkSecurityProfilesToSecurityAreaByNameOperationCompleted
        End If
        ' Argument order is session, area name, profile names, matching the parameter order of the
        ' blocking method.
        Me.InvokeAsync("LinkSecurityProfilesToSecurityAreaByName", New Object() {sessionId, securityAreaName, securityProfileNames}, Me.LinkSecurityProfilesToSecurityAreaByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delivers the outcome of the name-based link to subscribers of
    ''' LinkSecurityProfilesToSecurityAreaByNameCompleted.
    ''' </summary>
    Private Sub OnLinkSecurityProfilesToSecurityAreaByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.LinkSecurityProfilesToSecurityAreaByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only status is forwarded. A failed link shows up as a non-Nothing Error, not as an
            ' exception thrown to the caller.
            RaiseEvent LinkSecurityProfilesToSecurityAreaByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSecurityProfilesFromSecurityAreaByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityProfileNames() As String)
        ' Blocking, name-based counterpart of UnlinkSecurityProfilesFromSecurityArea. The response
        ' carries no data, and failures arrive as exceptions from Invoke.
        Me.Invoke("UnlinkSecurityProfilesFromSecurityAreaByName", New Object() {sessionId, securityAreaName, securityProfileNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSecurityProfilesFromSecurityAreaByName(ByVal sessionId As String, ByVal securityAreaName As String, ByVal securityProfileNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same three arguments as the blocking call. The callback runs once the
        ' name-based unlink completes.
        Return Me.BeginInvoke("UnlinkSecurityProfilesFromSecurityAreaByName", New Object() {sessionId, securityAreaName, securityProfileNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSecurityProfilesFromSecurityAreaByName(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the name-based unlink started by the matching Begin call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSecurityProfilesFromSecurityAreaByNameAsync(ByVal sessionId As String, ByVal securityAreaName As String, ByVal securityProfileNames() As String)
        ' Convenience overload with no correlation state.
        Me.UnlinkSecurityProfilesFromSecurityAreaByNameAsync(sessionId, securityAreaName, securityProfileNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSecurityProfilesFromSecurityAreaByNameAsync(ByVal sessionId As String, ByVal securityAreaName As String, ByVal securityProfileNames() As String, ByVal userState As Object)
        ' A null check guards the delegate so each instance binds its handler once.
        If (Me.UnlinkSecurityProfilesFromSecurityAreaByNameOperationCompleted Is Nothing) Then
            Me.UnlinkSecurityProfilesFromSecurityAreaByNameOperationCompleted = AddressOf Me.OnUnlinkSecurityProfilesFromSecurityAreaByNameOperationCompleted
        End If
        ' userState is passed through untouched and returns in the
        ' UnlinkSecurityProfilesFromSecurityAreaByNameCompleted event.
        Me.InvokeAsync("UnlinkSecurityProfilesFromSecurityAreaByName", New Object() {sessionId, securityAreaName, securityProfileNames}, Me.UnlinkSecurityProfilesFromSecurityAreaByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked by the base class when the asynchronous name-based unlink ends, and raises the
    ''' public event only when someone listens.
    ''' </summary>
    Private Sub OnUnlinkSecurityProfilesFromSecurityAreaByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.UnlinkSecurityProfilesFromSecurityAreaByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation has no return value, so subscribers get only Error, Cancelled and
            ' UserState.
            RaiseEvent UnlinkSecurityProfilesFromSecurityAreaByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityObjectsSecurityAreaLinkages(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityObjectSecurityAreaLinkages", IsNullable:=false)> ByVal securityObjectsSecurityAreaLinkagesArray() As SecurityObjectSecurityAreaLinkages)
        ' Sends an array of linkage records for objects of the given class type. The enum is
        ' serialized as its own element. Because the array items are marked IsNullable:=false, a
        ' Nothing entry in the array produces no element at all, so the server receives fewer
        ' records than the array length. The array itself may be Nothing and is then sent as nil.
        Me.Invoke("SetSecurityObjectsSecurityAreaLinkages", New Object() {sessionId, securityClassType, securityObjectsSecurityAreaLinkagesArray})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSecurityObjectsSecurityAreaLinkages(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectsSecurityAreaLinkagesArray() As SecurityObjectSecurityAreaLinkages, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the linkage update without blocking. The records are serialized when the request
        ' is sent, not when this method is called.
        Return Me.BeginInvoke("SetSecurityObjectsSecurityAreaLinkages", New Object() {sessionId, securityClassType, securityObjectsSecurityAreaLinkagesArray}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSecurityObjectsSecurityAreaLinkages(ByVal asyncResult As System.IAsyncResult)
        ' Finishes the linkage update, rethrowing any fault the server reported.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityObjectsSecurityAreaLinkagesAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectsSecurityAreaLinkagesArray() As SecurityObjectSecurityAreaLinkages)
        ' Forwards with Nothing as userState.
        Me.SetSecurityObjectsSecurityAreaLinkagesAsync(sessionId, securityClassType, securityObjectsSecurityAreaLinkagesArray, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityObjectsSecurityAreaLinkagesAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectsSecurityAreaLinkagesArray() As SecurityObjectSecurityAreaLinkages, ByVal userState As Object)
        ' Lazily binds the completion handler shared by every asynchronous linkage update on this
        ' instance.
        If (Me.SetSecurityObjectsSecurityAreaLinkagesOperationCompleted Is Nothing) Then
            Me.SetSecurityObjectsSecurityAreaLinkagesOperationCompleted = AddressOf Me.OnSetSecurityObjectsSecurityAreaLinkagesOperationCompleted
        End If
        ' The three arguments keep the order session, class type, records, which is what the base
        ' class serializes into the request.
        Me.InvokeAsync("SetSecurityObjectsSecurityAreaLinkages", New Object() {sessionId, securityClassType, securityObjectsSecurityAreaLinkagesArray}, Me.SetSecurityObjectsSecurityAreaLinkagesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetSecurityObjectsSecurityAreaLinkagesCompleted when the asynchronous update ends, if
    ''' anything is subscribed.
    ''' </summary>
    Private Sub OnSetSecurityObjectsSecurityAreaLinkagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSecurityObjectsSecurityAreaLinkagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No data comes back from this operation, so completion is reported through Error and
            ' Cancelled alone.
            RaiseEvent SetSecurityObjectsSecurityAreaLinkagesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSecurityObjectOwnerShip(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityObjectUUIDs() As String)
        ' Sends the UUIDs of objects of the given class type whose ownership is to be set. The
        ' owner is not passed here, so it is whatever the server derives from the call. Failures
        ' arrive as exceptions.
        Me.Invoke("SetSecurityObjectOwnerShip", New Object() {sessionId, securityClassType, securityObjectUUIDs})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSecurityObjectOwnerShip(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of the ownership update. The returned handle must later go to
        ' EndSetSecurityObjectOwnerShip.
        Return Me.BeginInvoke("SetSecurityObjectOwnerShip", New Object() {sessionId, securityClassType, securityObjectUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSecurityObjectOwnerShip(ByVal asyncResult As System.IAsyncResult)
        ' Completes the ownership update and surfaces any fault.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityObjectOwnerShipAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String)
        ' Calls the stateful overload with Nothing.
        Me.SetSecurityObjectOwnerShipAsync(sessionId, securityClassType, securityObjectUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSecurityObjectOwnerShipAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String, ByVal userState As Object)
        ' Creates the completion delegate on first use and shares it across later calls.
        If (Me.SetSecurityObjectOwnerShipOperationCompleted Is Nothing) Then
            Me.SetSecurityObjectOwnerShipOperationCompleted = AddressOf Me.OnSetSecurityObjectOwnerShipOperationCompleted
        End If
        ' userState comes back in SetSecurityObjectOwnerShipCompleted, so callers can tell which
        ' set of UUIDs finished.
        Me.InvokeAsync("SetSecurityObjectOwnerShip", New Object() {sessionId, securityClassType, securityObjectUUIDs}, Me.SetSecurityObjectOwnerShipOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base-class completion into the public ownership event.
    ''' </summary>
    Private Sub OnSetSecurityObjectOwnerShipOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSecurityObjectOwnerShipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only status is forwarded, because the ownership update returns no data.
            RaiseEvent SetSecurityObjectOwnerShipCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityObjectOwnerShip(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal securityObjectUUIDs() As String) As <System.Xml.Serialization.XmlArrayAttribute("GetSecurityObjectOwnerReturn"), System.Xml.Serialization.XmlArrayItemAttribute("securityObjectOwner", IsNullable:=false)> SecurityObjectOwner()
        ' The base class deserializes the GetSecurityObjectOwnerReturn element into the first slot
        ' of the results array, and each securityObjectOwner item becomes one array entry.
        Dim results() As Object = Me.Invoke("GetSecurityObjectOwnerShip", New Object() {sessionId, securityClassType, securityObjectUUIDs})
        ' If the response carries no array, results(0) is Nothing and so is the return value, so
        ' callers must handle Nothing as well as an empty array.
        Return CType(results(0),SecurityObjectOwner())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityObjectOwnerShip(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the ownership query without blocking. The owners are read later through
        ' EndGetSecurityObjectOwnerShip.
        Return Me.BeginInvoke("GetSecurityObjectOwnerShip", New Object() {sessionId, securityClassType, securityObjectUUIDs}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityObjectOwnerShip(ByVal asyncResult As System.IAsyncResult) As SecurityObjectOwner()
        ' EndInvoke waits for the response if needed and throws on a fault before any result is
        ' read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The same unpacking as the blocking call: slot zero holds the owner array or Nothing.
        Return CType(results(0),SecurityObjectOwner())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityObjectOwnerShipAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String)
        ' Passes Nothing as userState to the overload below.
        Me.GetSecurityObjectOwnerShipAsync(sessionId, securityClassType, securityObjectUUIDs, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityObjectOwnerShipAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUIDs() As String, ByVal userState As Object)
        ' Binds the ownership-query completion handler once per instance.
        If (Me.GetSecurityObjectOwnerShipOperationCompleted Is Nothing) Then
            Me.GetSecurityObjectOwnerShipOperationCompleted = AddressOf Me.OnGetSecurityObjectOwnerShipOperationCompleted
        End If
        ' The base class keeps userState with the pending call and returns it with the results.
        Me.InvokeAsync("GetSecurityObjectOwnerShip", New Object() {sessionId, securityClassType, securityObjectUUIDs}, Me.GetSecurityObjectOwnerShipOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike the void operations, this handler must pass on data, so it forwards the deserialized
    ''' results.
    ''' </summary>
    Private Sub OnGetSecurityObjectOwnerShipOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSecurityObjectOwnerShipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed to the typed event args together with the status
            ' fields. A subscriber should check Error before reading the owners, because no owners
            ' arrive when the call fails.
            RaiseEvent GetSecurityObjectOwnerShipCompleted(Me, New GetSecurityObjectOwnerShipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityObjectPermissionsString(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal securityClassType As SecurityClassType, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityObjectUUID As String) As <System.Xml.Serialization.XmlElementAttribute("securityObjectPermissionsString", IsNullable:=true)> String
        ' Asks for the permissions string of one object, identified by UUID, within the given
        ' class type. Both strings are nullable and go out as nil elements when Nothing.
        Dim results() As Object = Me.Invoke("GetSecurityObjectPermissionsString", New Object() {sessionId, securityClassType, securityObjectUUID})
        ' The return element is marked IsNullable, so a nil securityObjectPermissionsString in the
        ' response comes back as Nothing rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityObjectPermissionsString(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the permissions query. The string is read with
        ' EndGetSecurityObjectPermissionsString once the callback fires.
        Return Me.BeginInvoke("GetSecurityObjectPermissionsString", New Object() {sessionId, securityClassType, securityObjectUUID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityObjectPermissionsString(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the response and rethrows a fault before the result is unpacked.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot zero holds the permissions string, or Nothing when the server returned nil.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityObjectPermissionsStringAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUID As String)
        ' Uses no caller state. For overlapping queries, call the four-argument overload with
        ' distinct states.
        Me.GetSecurityObjectPermissionsStringAsync(sessionId, securityClassType, securityObjectUUID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityObjectPermissionsStringAsync(ByVal sessionId As String, ByVal securityClassType As SecurityClassType, ByVal securityObjectUUID As String, ByVal userState As Object)
        ' The completion delegate for the permissions query is created once and kept for later
        ' calls.
        If (Me.GetSecurityObjectPermissionsStringOperationCompleted Is Nothing) Then
            Me.GetSecurityObjectPermissionsStringOperationCompleted = AddressOf Me.OnGetSecurityObjectPermissionsStringOperationCompleted
        End If
        ' The argument order is session, class type, object UUID. The delegate receives the result
        ' together with userState when the query finishes.
        Me.InvokeAsync("GetSecurityObjectPermissionsString", New Object() {sessionId, securityClassType, securityObjectUUID}, Me.GetSecurityObjectPermissionsStringOperationCompleted, userState)
    End Sub
    
End Class
