Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSecurityAreaList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSecurityAreas As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSecurityAreasSpecified As Boolean)
        ' Invoke sends only the two inputs, session id then properties-required, in the order the
        ' SOAP body expects, and blocks until the response arrives. The four ByRef values come
        ' back as slots of the results array. If the server answers with a fault, Invoke throws
        ' before any assignment below, so the caller's ByRef variables keep whatever values they
        ' held before the call.
        Dim results() As Object = Me.Invoke("OpenSecurityAreaList", New Object() {sessionId, securityAreaPropertiesRequired})
        ' Same slot order as OpenSecurityAreaListCompletedEventArgs: handle, its flag, total,
        ' its flag.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Each Specified flag is read from its own slot and is not inferred from the Nullable
        ' beside it. A caller that tests only OpenListHandle.HasValue ignores what the response
        ' said about whether the handle element was present.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' CType from a Nothing slot yields an empty Nullable(Of Long) rather than zero, so a
        ' missing total stays distinguishable from a real count of 0.
        totalNoOfSecurityAreas = CType(results(2),System.Nullable(Of Long))
        totalNoOfSecurityAreasSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSecurityAreaList(ByVal sessionId As String, ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke uses the same operation name and argument order as the synchronous call but
        ' returns at once. The handle and total are only available by passing the returned
        ' IAsyncResult to EndOpenSecurityAreaList.
        Return Me.BeginInvoke("OpenSecurityAreaList", New Object() {sessionId, securityAreaPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSecurityAreaList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSecurityAreas As System.Nullable(Of Long), ByRef totalNoOfSecurityAreasSpecified As Boolean)
        ' EndInvoke waits for the call started by BeginOpenSecurityAreaList and rethrows any
        ' failure here. Its results array has the same four-slot layout as the synchronous path,
        ' so both unpack identically.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSecurityAreas = CType(results(2),System.Nullable(Of Long))
        totalNoOfSecurityAreasSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSecurityAreaListAsync(ByVal sessionId As String, ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired)
        ' userState defaults to Nothing, so OpenSecurityAreaListCompletedEventArgs.UserState will
        ' be Nothing and handlers cannot tell overlapping calls apart by state.
        Me.OpenSecurityAreaListAsync(sessionId, securityAreaPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSecurityAreaListAsync(ByVal sessionId As String, ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created on first use and then reused by every later async
        ' open on this instance. Each call therefore routes through the same private handler.
        If (Me.OpenSecurityAreaListOperationCompleted Is Nothing) Then
            Me.OpenSecurityAreaListOperationCompleted = AddressOf Me.OnOpenSecurityAreaListOperationCompleted
        End If
        ' InvokeAsync returns immediately. The outcome, including any error, reaches callers only
        ' through OnOpenSecurityAreaListOperationCompleted and the event it raises, never as a
        ' return value or exception here.
        Me.InvokeAsync("OpenSecurityAreaList", New Object() {sessionId, securityAreaPropertiesRequired}, Me.OpenSecurityAreaListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSecurityAreaListOperationCompleted(ByVal arg As Object)
        ' OpenSecurityAreaListCompletedEvent is the VB backing field of the event. When no handler
        ' is attached, nothing is built or raised, and the result of the call is simply dropped.
        If (Not (Me.OpenSecurityAreaListCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object. The cast
            ' recovers Results, Error, Cancelled and UserState, and it would throw if any other
            ' object were passed in.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole results array is forwarded unopened. The event args class does the slot
            ' unpacking, so Error and Cancelled reach the handler even when Results holds nothing
            ' useful.
            RaiseEvent OpenSecurityAreaListCompleted(Me, New OpenSecurityAreaListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityAreas(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityAreas As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrOfSecurityAreaProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("securityAreaPropertiesArray", IsNullable:=false)> SecurityAreaProperties()
        ' listHandle and noOfSecurityAreas are sent exactly as given. Nothing here checks that the
        ' handle came from OpenSecurityAreaList or that the count is positive; the server decides
        ' what such values mean.
        Dim results() As Object = Me.Invoke("GetSecurityAreas", New Object() {sessionId, listHandle, noOfSecurityAreas})
        ' Slot 0 is the operation's return value. Because the array element is nullable, a nil
        ' response becomes Nothing, so callers must handle Nothing as well as an empty array.
        Return CType(results(0),SecurityAreaProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityAreas(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityAreas As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must match the synchronous GetSecurityAreas, since the same operation
        ' name maps these positions to the same SOAP elements.
        Return Me.BeginInvoke("GetSecurityAreas", New Object() {sessionId, listHandle, noOfSecurityAreas}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityAreas(ByVal asyncResult As System.IAsyncResult) As SecurityAreaProperties()
        ' EndInvoke rethrows a failed call here, and a successful one yields the array in slot 0
        ' just as Invoke does.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SecurityAreaProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityAreasAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityAreas As Long)
        ' This overload forwards Nothing as userState, which the completed event passes back
        ' unchanged.
        Me.GetSecurityAreasAsync(sessionId, listHandle, noOfSecurityAreas, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityAreasAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSecurityAreas As Long, ByVal userState As Object)
        ' The delegate is built lazily and cached in the field, so repeated fetches share a single
        ' completion path.
        If (Me.GetSecurityAreasOperationCompleted Is Nothing) Then
            Me.GetSecurityAreasOperationCompleted = AddressOf Me.OnGetSecurityAreasOperationCompleted
        End If
        ' The call completes only through OnGetSecurityAreasOperationCompleted. No result or
        ' exception comes back to this method.
        Me.InvokeAsync("GetSecurityAreas", New Object() {sessionId, listHandle, noOfSecurityAreas}, Me.GetSecurityAreasOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityAreasOperationCompleted(ByVal arg As Object)
        ' Without a subscriber to GetSecurityAreasCompleted, the fetched array is discarded.
        If (Not (Me.GetSecurityAreasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw results go to GetSecurityAreasCompletedEventArgs, which reads slot 0 as the
            ' array.
            RaiseEvent GetSecurityAreasCompleted(Me, New GetSecurityAreasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSecurityAreaList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The results of Invoke are discarded because the operation returns nothing. Only a thrown
        ' fault tells the caller that closing the handle failed.
        Me.Invoke("CloseSecurityAreaList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseSecurityAreaList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Completion must go through EndCloseSecurityAreaList with this IAsyncResult; that is the
        ' only place a failure is observed on this path.
        Return Me.BeginInvoke("CloseSecurityAreaList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseSecurityAreaList(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke is called only to finish the call and surface any exception. Its empty result
        ' is ignored.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSecurityAreaListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSecurityAreaListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSecurityAreaListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The same lazy-init pattern applies: the delegate is created once per instance and
        ' reused.
        If (Me.CloseSecurityAreaListOperationCompleted Is Nothing) Then
            Me.CloseSecurityAreaListOperationCompleted = AddressOf Me.OnCloseSecurityAreaListOperationCompleted
        End If
        ' After this returns, the close may still be pending. Errors appear only in the completed
        ' event's Error property.
        Me.InvokeAsync("CloseSecurityAreaList", New Object() {sessionId, listHandle}, Me.CloseSecurityAreaListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSecurityAreaListOperationCompleted(ByVal arg As Object)
        ' An unobserved async close gives no sign of success or failure, because nothing is raised
        ' without a handler.
        If (Not (Me.CloseSecurityAreaListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs is used because close has no results, so
            ' invokeArgs.Results is deliberately not forwarded.
            RaiseEvent CloseSecurityAreaListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityArea(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("securityAreaProperties", IsNullable:=true)> SecurityAreaProperties
        ' The area is looked up by securityAreaId. The properties-required argument is sent in
        ' third position, after the id, matching the request element order.
        Dim results() As Object = Me.Invoke("GetSecurityArea", New Object() {sessionId, securityAreaId, securityAreaPropertiesRequired})
        ' Slot 0 holds the single area. A nil response element comes back as Nothing rather than
        ' an exception, so callers must check for Nothing.
        Return CType(results(0),SecurityAreaProperties)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityArea(ByVal sessionId As String, ByVal securityAreaId As String, ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order matches the synchronous GetSecurityArea so that the same SOAP request
        ' is built.
        Return Me.BeginInvoke("GetSecurityArea", New Object() {sessionId, securityAreaId, securityAreaPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityArea(ByVal asyncResult As System.IAsyncResult) As SecurityAreaProperties
        ' EndInvoke rethrows failures; otherwise it returns the same slot-0 value as the
        ' synchronous call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SecurityAreaProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityAreaAsync(ByVal sessionId As String, ByVal securityAreaId As String, ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired)
        ' userState defaults to Nothing, and that value is echoed back in the completed event.
        Me.GetSecurityAreaAsync(sessionId, securityAreaId, securityAreaPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityAreaAsync(ByVal sessionId As String, ByVal securityAreaId As String, ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired, ByVal userState As Object)
        ' The delegate is cached on first use and shared by later GetSecurityAreaAsync calls on
        ' this instance.
        If (Me.GetSecurityAreaOperationCompleted Is Nothing) Then
            Me.GetSecurityAreaOperationCompleted = AddressOf Me.OnGetSecurityAreaOperationCompleted
        End If
        ' The result and any error arrive only through GetSecurityAreaCompleted.
        Me.InvokeAsync("GetSecurityArea", New Object() {sessionId, securityAreaId, securityAreaPropertiesRequired}, Me.GetSecurityAreaOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityAreaOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the retrieved properties are dropped silently.
        If (Not (Me.GetSecurityAreaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Slot unpacking is delegated to GetSecurityAreaCompletedEventArgs.
            RaiseEvent GetSecurityAreaCompleted(Me, New GetSecurityAreaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSecurityAreaResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityAreaByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("securityAreaProperties", IsNullable:=true)> SecurityAreaProperties
        ' The method attribute names the response element GetSecurityAreaResponseByName instead of
        ' the default for this operation. Deserialization of the reply depends on that name
        ' matching what the server sends. The request carries a name in place of the id used by
        ' GetSecurityArea.
        Dim results() As Object = Me.Invoke("GetSecurityAreaByName", New Object() {sessionId, securityAreaName, securityAreaPropertiesRequired})
        Return CType(results(0),SecurityAreaProperties)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSecurityAreaByName(ByVal sessionId As String, ByVal securityAreaName As String, ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The asynchronous begin uses the same operation name and argument order as the
        ' synchronous by-name lookup, so the response element mapping is shared.
        Return Me.BeginInvoke("GetSecurityAreaByName", New Object() {sessionId, securityAreaName, securityAreaPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSecurityAreaByName(ByVal asyncResult As System.IAsyncResult) As SecurityAreaProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 may be Nothing when the server returns a nil element, as with the by-id lookup.
        Return CType(results(0),SecurityAreaProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityAreaByNameAsync(ByVal sessionId As String, ByVal securityAreaName As String, ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired)
        Me.GetSecurityAreaByNameAsync(sessionId, securityAreaName, securityAreaPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityAreaByNameAsync(ByVal sessionId As String, ByVal securityAreaName As String, ByVal securityAreaPropertiesRequired As SecurityAreaPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created once and reused for every by-name async lookup on
        ' this instance.
        If (Me.GetSecurityAreaByNameOperationCompleted Is Nothing) Then
            Me.GetSecurityAreaByNameOperationCompleted = AddressOf Me.OnGetSecurityAreaByNameOperationCompleted
        End If
        ' InvokeAsync returns at once, and the outcome surfaces only through
        ' GetSecurityAreaByNameCompleted.
        Me.InvokeAsync("GetSecurityAreaByName", New Object() {sessionId, securityAreaName, securityAreaPropertiesRequired}, Me.GetSecurityAreaByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityAreaByNameOperationCompleted(ByVal arg As Object)
        ' If nothing is subscribed to GetSecurityAreaByNameCompleted, the response and any error
        ' are discarded.
        If (Not (Me.GetSecurityAreaByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetSecurityAreaByNameCompletedEventArgs receives the raw results and reads the area
            ' from them.
            RaiseEvent GetSecurityAreaByNameCompleted(Me, New GetSecurityAreaByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
