' Client-side SOAP proxy calls for three kinds of server-side lists: unit inventory components,
' component groups and inventory groups. Each operation comes in up to four forms that send the
' same arguments under the same operation name: a blocking call through Invoke, a Begin/End pair
' through BeginInvoke/EndInvoke, and Async overloads through InvokeAsync that report back by
' raising a Completed event. The open calls return a list handle and a total count. The get calls
' take a listHandle and a number of items to fetch, and the close calls take a listHandle. Each
' Async operation lazily creates one completion delegate, keeps it in a field, and reuses it for
' every later call on the instance.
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
    Public Overloads Sub GetUnitInventoryComponentsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryComponents As Long, ByVal userState As Object)
        ' The completion delegate is built only on the first async call and stored, so later calls
        ' on this proxy reuse it instead of allocating a new one each time.
        If (Me.GetUnitInventoryComponentsOperationCompleted Is Nothing) Then
            Me.GetUnitInventoryComponentsOperationCompleted = AddressOf Me.OnGetUnitInventoryComponentsOperationCompleted
        End If
        ' The array order must match the operation's request parameters, because the serializer
        ' maps values to elements by position. The call returns at once, and the outcome later
        ' reaches the stored delegate with userState passed back unchanged.
        Me.InvokeAsync("GetUnitInventoryComponents", New Object() {sessionId, listHandle, noOfUnitInventoryComponents}, Me.GetUnitInventoryComponentsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the queued request finishes, whether it succeeded, failed or was cancelled. It
    ''' turns the library's generic completion data into this operation's event.
    ''' </summary>
    Private Sub OnGetUnitInventoryComponentsOperationCompleted(ByVal arg As Object)
        ' Tests VB's hidden backing field for the event, so no event-args object is built when no
        ' handler is attached.
        If (Not (Me.GetUnitInventoryComponentsCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its completion callback an InvokeCompletedEventArgs, so this cast
            ' matches what the library delivers.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is passed on even when Error is set or Cancelled is true, so a
            ' handler has to check those before reading the fetched components.
            RaiseEvent GetUnitInventoryComponentsCompleted(Me, New GetUnitInventoryComponentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitInventoryComponentList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Blocks until the server replies. A SOAP fault or transport failure comes out of Invoke
        ' as an exception, and the operation has no response values, so nothing is unpacked.
        Me.Invoke("CloseUnitInventoryComponentList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitInventoryComponentList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The callback runs when it ends, and asyncState
        ' is carried on the returned IAsyncResult.
        Return Me.BeginInvoke("CloseUnitInventoryComponentList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitInventoryComponentList(ByVal asyncResult As System.IAsyncResult)
        ' Needs the IAsyncResult from the matching Begin call. This is where a failure of the
        ' request is rethrown, so skipping it hides a failed close.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitInventoryComponentListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with Nothing as userState, so Completed handlers get no token that tells this
        ' call apart from other close calls in flight.
        Me.CloseUnitInventoryComponentListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitInventoryComponentListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Same lazy, one-time delegate setup as the other async operations, using this operation's
        ' own field.
        If (Me.CloseUnitInventoryComponentListOperationCompleted Is Nothing) Then
            Me.CloseUnitInventoryComponentListOperationCompleted = AddressOf Me.OnCloseUnitInventoryComponentListOperationCompleted
        End If
        ' Sends the same two-element array as the blocking and Begin forms.
        Me.InvokeAsync("CloseUnitInventoryComponentList", New Object() {sessionId, listHandle}, Me.CloseUnitInventoryComponentListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Close has no response values, so its completion raises the plain AsyncCompletedEventArgs
    ''' rather than a typed args class.
    ''' </summary>
    Private Sub OnCloseUnitInventoryComponentListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseUnitInventoryComponentListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the error, the cancellation flag and the user state are passed on, because
            ' there is no Results array to expose.
            RaiseEvent CloseUnitInventoryComponentListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitInventoryComponentGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitInventoryComponentProperties As UnitInventoryComponentProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitInventoryGroupPropertiesRequired As UnitInventoryGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitInventoryComponentGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUnitInventoryComponentGroupsSpecified As Boolean)
        ' Only the four inputs go in the request. Invoke returns the response values in the order
        ' of the ByRef parameters: the handle, its Specified flag, the total count, then its
        ' Specified flag.
        Dim results() As Object = Me.Invoke("OpenUnitInventoryComponentGroupList", New Object() {sessionId, unitId, unitInventoryComponentProperties, unitInventoryGroupPropertiesRequired})
        ' A Nothing entry gives a Nullable(Of Long) with no value, which is how an element sent as
        ' nil arrives.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified flags are marked XmlIgnore, so they are not elements of their own; each
        ' tells whether the matching element was present at all, and CType turns a Nothing entry
        ' into False. Example: results {42, True, 130, True} give handle 42 and a total of 130,
        ' both present.
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitInventoryComponentGroups = CType(results(2),System.Nullable(Of Long))
        ' After this line all four ByRef outputs are set. A caller has to check the Specified
        ' flags as well as HasValue before using the handle or count.
        totalNoOfUnitInventoryComponentGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitInventoryComponentGroupList(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryComponentProperties As UnitInventoryComponentProperties, ByVal unitInventoryGroupPropertiesRequired As UnitInventoryGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends only the four inputs. The four outputs are unpacked later by the End method, not
        ' here.
        Return Me.BeginInvoke("OpenUnitInventoryComponentGroupList", New Object() {sessionId, unitId, unitInventoryComponentProperties, unitInventoryGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenUnitInventoryComponentGroupList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUnitInventoryComponentGroups As System.Nullable(Of Long), ByRef totalNoOfUnitInventoryComponentGroupsSpecified As Boolean)
        ' Unpacks with the same indexes as the blocking call, so a change in the output order has
        ' to be made in both places.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitInventoryComponentGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitInventoryComponentGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitInventoryComponentGroupListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryComponentProperties As UnitInventoryComponentProperties, ByVal unitInventoryGroupPropertiesRequired As UnitInventoryGroupPropertiesRequired)
        ' Delegates with a Nothing userState.
        Me.OpenUnitInventoryComponentGroupListAsync(sessionId, unitId, unitInventoryComponentProperties, unitInventoryGroupPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitInventoryComponentGroupListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryComponentProperties As UnitInventoryComponentProperties, ByVal unitInventoryGroupPropertiesRequired As UnitInventoryGroupPropertiesRequired, ByVal userState As Object)
        ' Reuses one completion delegate for every open request on this instance.
        If (Me.OpenUnitInventoryComponentGroupListOperationCompleted Is Nothing) Then
            Me.OpenUnitInventoryComponentGroupListOperationCompleted = AddressOf Me.OnOpenUnitInventoryComponentGroupListOperationCompleted
        End If
        ' The request carries the same four inputs as the blocking call. The outputs arrive in the
        ' Results array of the completion.
        Me.InvokeAsync("OpenUnitInventoryComponentGroupList", New Object() {sessionId, unitId, unitInventoryComponentProperties, unitInventoryGroupPropertiesRequired}, Me.OpenUnitInventoryComponentGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenUnitInventoryComponentGroupListOperationCompleted(ByVal arg As Object)
        ' Skips building event args when nothing is subscribed to the completion event.
        If (Not (Me.OpenUnitInventoryComponentGroupListCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync always delivering InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args get the whole Results array, so handlers read the handle and count
            ' from the same index order used by the blocking unpacking above.
            RaiseEvent OpenUnitInventoryComponentGroupListCompleted(Me, New OpenUnitInventoryComponentGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitInventoryComponentGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryComponentGroups As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitInventoryComponentGroupsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitInventoryGroupPropertiesArray", IsNullable:=false)> UnitInventoryGroupProperties()
        ' Sends the listHandle with a count of groups to fetch. The reply holds one value, the
        ' GetUnitInventoryComponentGroupsReturn array.
        Dim results() As Object = Me.Invoke("GetUnitInventoryComponentGroups", New Object() {sessionId, listHandle, noOfUnitInventoryComponentGroups})
        ' The result may be Nothing because the returned array is nillable, while its items are
        ' declared non-nillable. Items use the same UnitInventoryGroupProperties type that the
        ' inventory-group fetch returns.
        Return CType(results(0),UnitInventoryGroupProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitInventoryComponentGroups(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryComponentGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three inputs as the blocking fetch. The array comes back through the End method.
        Return Me.BeginInvoke("GetUnitInventoryComponentGroups", New Object() {sessionId, listHandle, noOfUnitInventoryComponentGroups}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitInventoryComponentGroups(ByVal asyncResult As System.IAsyncResult) As UnitInventoryGroupProperties()
        ' Any failure of the fetch is rethrown here rather than in the Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads the single response value, which can be Nothing when the server sends the array as
        ' nil.
        Return CType(results(0),UnitInventoryGroupProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitInventoryComponentGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryComponentGroups As Long)
        ' Forwards with a Nothing userState.
        Me.GetUnitInventoryComponentGroupsAsync(sessionId, listHandle, noOfUnitInventoryComponentGroups, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitInventoryComponentGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryComponentGroups As Long, ByVal userState As Object)
        ' Lazily creates the delegate once per proxy instance.
        If (Me.GetUnitInventoryComponentGroupsOperationCompleted Is Nothing) Then
            Me.GetUnitInventoryComponentGroupsOperationCompleted = AddressOf Me.OnGetUnitInventoryComponentGroupsOperationCompleted
        End If
        ' Queues the fetch. The returned array reaches handlers through the typed completed args.
        Me.InvokeAsync("GetUnitInventoryComponentGroups", New Object() {sessionId, listHandle, noOfUnitInventoryComponentGroups}, Me.GetUnitInventoryComponentGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitInventoryComponentGroupsOperationCompleted(ByVal arg As Object)
        ' Builds no args unless a handler is attached.
        If (Not (Me.GetUnitInventoryComponentGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed through whole. The typed args class decides how the array is read,
            ' so handlers check Error and Cancelled first.
            RaiseEvent GetUnitInventoryComponentGroupsCompleted(Me, New GetUnitInventoryComponentGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitInventoryComponentGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Blocking close of a component-group list. A fault is raised as an exception from Invoke,
        ' and there is no return value.
        Me.Invoke("CloseUnitInventoryComponentGroupList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitInventoryComponentGroupList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the close. callback and asyncState are attached to the returned IAsyncResult.
        Return Me.BeginInvoke("CloseUnitInventoryComponentGroupList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitInventoryComponentGroupList(ByVal asyncResult As System.IAsyncResult)
        ' Completes the close and rethrows any error that occurred during the request.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitInventoryComponentGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Passes Nothing as userState to the full overload.
        Me.CloseUnitInventoryComponentGroupListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitInventoryComponentGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Creates the close delegate on first use only.
        If (Me.CloseUnitInventoryComponentGroupListOperationCompleted Is Nothing) Then
            Me.CloseUnitInventoryComponentGroupListOperationCompleted = AddressOf Me.OnCloseUnitInventoryComponentGroupListOperationCompleted
        End If
        ' Queues the two-element request, and the completion goes to the stored delegate.
        Me.InvokeAsync("CloseUnitInventoryComponentGroupList", New Object() {sessionId, listHandle}, Me.CloseUnitInventoryComponentGroupListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the close event only if someone listens.
    ''' </summary>
    Private Sub OnCloseUnitInventoryComponentGroupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseUnitInventoryComponentGroupListCompletedEvent) Is Nothing) Then
            ' The cast matches what InvokeAsync passes to its completion callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no response values, the base AsyncCompletedEventArgs carries everything a
            ' handler can learn.
            RaiseEvent CloseUnitInventoryComponentGroupListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitInventoryGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitInventoryGroupProperties As UnitInventoryGroupProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitInventoryGroupPropertiesRequired As UnitInventoryGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitInventoryGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUnitInventoryGroupsSpecified As Boolean)
        ' Has the same shape as the component-group open, except that the third input is a
        ' UnitInventoryGroupProperties value where that call sends
        ' UnitInventoryComponentProperties.
        Dim results() As Object = Me.Invoke("OpenUnitInventoryGroupList", New Object() {sessionId, unitId, unitInventoryGroupProperties, unitInventoryGroupPropertiesRequired})
        ' results(0) is the handle, which has no value if the element was nil.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' False means the handle element was absent from the reply. A Nothing entry also converts
        ' to False.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' results(2) is the total number of inventory groups, and it has no value if sent as nil.
        totalNoOfUnitInventoryGroups = CType(results(2),System.Nullable(Of Long))
        ' Example: results {7, True, Nothing, False} give handle 7, a count with no value, and a
        ' flag saying the count element was absent.
        totalNoOfUnitInventoryGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitInventoryGroupList(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryGroupProperties As UnitInventoryGroupProperties, ByVal unitInventoryGroupPropertiesRequired As UnitInventoryGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the open with the four inputs. The outputs are unpacked by the End method.
        Return Me.BeginInvoke("OpenUnitInventoryGroupList", New Object() {sessionId, unitId, unitInventoryGroupProperties, unitInventoryGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenUnitInventoryGroupList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUnitInventoryGroups As System.Nullable(Of Long), ByRef totalNoOfUnitInventoryGroupsSpecified As Boolean)
        ' Uses the same index order as the blocking open, which both methods have to keep in step.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitInventoryGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitInventoryGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitInventoryGroupListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryGroupProperties As UnitInventoryGroupProperties, ByVal unitInventoryGroupPropertiesRequired As UnitInventoryGroupPropertiesRequired)
        ' Supplies Nothing as userState.
        Me.OpenUnitInventoryGroupListAsync(sessionId, unitId, unitInventoryGroupProperties, unitInventoryGroupPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitInventoryGroupListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryGroupProperties As UnitInventoryGroupProperties, ByVal unitInventoryGroupPropertiesRequired As UnitInventoryGroupPropertiesRequired, ByVal userState As Object)
        ' One completion delegate per instance, created on first use.
        If (Me.OpenUnitInventoryGroupListOperationCompleted Is Nothing) Then
            Me.OpenUnitInventoryGroupListOperationCompleted = AddressOf Me.OnOpenUnitInventoryGroupListOperationCompleted
        End If
        ' Queues the open. The handle and count arrive in the Results array of the completion.
        Me.InvokeAsync("OpenUnitInventoryGroupList", New Object() {sessionId, unitId, unitInventoryGroupProperties, unitInventoryGroupPropertiesRequired}, Me.OpenUnitInventoryGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenUnitInventoryGroupListOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field to avoid building args when nobody is subscribed.
        If (Not (Me.OpenUnitInventoryGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the full Results array, so handlers read the handle and count
            ' by the same positions as the blocking call.
            RaiseEvent OpenUnitInventoryGroupListCompleted(Me, New OpenUnitInventoryGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitInventoryGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryGroups As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("unitInventoryGroupPropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("GetUnitInventoryGroupsReturn", IsNullable:=true)> UnitInventoryGroupProperties()
        ' Fetches from an inventory-group list by handle. The count tells the server how many
        ' groups to return in this reply.
        Dim results() As Object = Me.Invoke("GetUnitInventoryGroups", New Object() {sessionId, listHandle, noOfUnitInventoryGroups})
        ' The single response value is a nillable array, so Nothing is a possible result.
        Return CType(results(0),UnitInventoryGroupProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitInventoryGroups(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the fetch with the same three inputs as the blocking form.
        Return Me.BeginInvoke("GetUnitInventoryGroups", New Object() {sessionId, listHandle, noOfUnitInventoryGroups}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitInventoryGroups(ByVal asyncResult As System.IAsyncResult) As UnitInventoryGroupProperties()
        ' Rethrows any request failure before the array is read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the nillable array, as the blocking call does.
        Return CType(results(0),UnitInventoryGroupProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitInventoryGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryGroups As Long)
        ' Forwards with a Nothing userState.
        Me.GetUnitInventoryGroupsAsync(sessionId, listHandle, noOfUnitInventoryGroups, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitInventoryGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryGroups As Long, ByVal userState As Object)
        ' Lazily sets the delegate once per proxy.
        If (Me.GetUnitInventoryGroupsOperationCompleted Is Nothing) Then
            Me.GetUnitInventoryGroupsOperationCompleted = AddressOf Me.OnGetUnitInventoryGroupsOperationCompleted
        End If
        ' Queues the fetch, and the array returns through the completion event.
        Me.InvokeAsync("GetUnitInventoryGroups", New Object() {sessionId, listHandle, noOfUnitInventoryGroups}, Me.GetUnitInventoryGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitInventoryGroupsOperationCompleted(ByVal arg As Object)
        ' Builds no args without a subscribed handler.
        If (Not (Me.GetUnitInventoryGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap Results, so handlers check Error and Cancelled before using the
            ' groups.
            RaiseEvent GetUnitInventoryGroupsCompleted(Me, New GetUnitInventoryGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitInventoryGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Blocking close of an inventory-group list. Faults surface as exceptions, and there is
        ' nothing to unpack.
        Me.Invoke("CloseUnitInventoryGroupList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitInventoryGroupList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the close. Its result must be passed to EndCloseUnitInventoryGroupList.
        Return Me.BeginInvoke("CloseUnitInventoryGroupList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitInventoryGroupList(ByVal asyncResult As System.IAsyncResult)
        ' Completes the close and rethrows any error from the request.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitInventoryGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Passes Nothing as userState.
        Me.CloseUnitInventoryGroupListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitInventoryGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Creates the close delegate once and then reuses it.
        If (Me.CloseUnitInventoryGroupListOperationCompleted Is Nothing) Then
            Me.CloseUnitInventoryGroupListOperationCompleted = AddressOf Me.OnCloseUnitInventoryGroupListOperationCompleted
        End If
        ' Queues the close, and the completion goes to the stored delegate.
        Me.InvokeAsync("CloseUnitInventoryGroupList", New Object() {sessionId, listHandle}, Me.CloseUnitInventoryGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseUnitInventoryGroupListOperationCompleted(ByVal arg As Object)
        ' Raises nothing and builds nothing when the event has no handlers.
        If (Not (Me.CloseUnitInventoryGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The plain AsyncCompletedEventArgs is enough, because the close returns no values.
            RaiseEvent CloseUnitInventoryGroupListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
