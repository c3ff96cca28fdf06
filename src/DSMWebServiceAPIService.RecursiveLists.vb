' Client-side SOAP calls for working through server-side lists of software package groups, package
' procedure groups and job containers. An Open call sends a session id, a parent id and a
' properties-required selector, and gets back a list handle and a total count. A Get call takes a
' handle and a count and returns an array of property records. A Close call takes a handle. Each
' operation comes in four forms that pass the same web method name to the base class: a blocking
' call, a Begin/End pair and event-based Async overloads. The Async completion handlers turn the
' base class's InvokeCompletedEventArgs into a typed completed event.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion handler for the event-based package group Get. The base class calls it after the
    ''' call ends. It wraps the raw Results array, any Error, the Cancelled flag and the caller's
    ''' userState in a typed args object. The check on the event's backing field skips building and
    ''' raising the args when nothing is subscribed, so a call with no handler ends silently, errors
    ''' included.
    ''' </summary>
    Private Sub OnGetSoftwarePackageGroupsRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageGroupsRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSoftwarePackageGroupsRecursiveCompleted(Me, New GetSoftwarePackageGroupsRecursiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' An empty SOAPAction with literal use and wrapped style means the request body is a single
    ''' element named after the method, in the request namespace, with sessionId and listHandle as
    ''' its children. The Begin and Async forms below pass this method's name as a string, and the
    ''' base class uses that name to find this attributed method. Renaming it without changing those
    ''' strings breaks all three forms.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageGroupListRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' IsNullable on sessionId makes a Nothing id go out as an explicit nil element rather than
        ' being left out. Nothing is read from the response. A SOAP fault from the server surfaces
        ' as an exception thrown by Invoke, so the caller learns of a failed close only that way.
        Me.Invoke("CloseSoftwarePackageGroupListRecursive", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Starts the close without blocking. The base class serializes the argument array by position,
    ''' so its order must match the blocking method's parameter order. The callback runs when the
    ''' response arrives, and asyncState comes back to it through the IAsyncResult.
    ''' </summary>
    Public Function BeginCloseSoftwarePackageGroupListRecursive(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseSoftwarePackageGroupListRecursive", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from the matching Begin call. It waits if the call is still
    ''' running and rethrows any fault, so if it is never called, errors from the close are lost.
    ''' </summary>
    Public Sub EndCloseSoftwarePackageGroupListRecursive(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Passes Nothing as userState, so this call cannot be singled out later by calling CancelAsync
    ''' with a state object.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePackageGroupListRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseSoftwarePackageGroupListRecursiveAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is created on first use and kept in a field, so later calls reuse
    ''' one delegate instead of allocating a new one each time.
    ''' </summary>
    Public Overloads Sub CloseSoftwarePackageGroupListRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePackageGroupListRecursiveOperationCompleted Is Nothing) Then
            Me.CloseSoftwarePackageGroupListRecursiveOperationCompleted = AddressOf Me.OnCloseSoftwarePackageGroupListRecursiveOperationCompleted
        End If
        ' InvokeAsync captures the current synchronization context, so the completed event is
        ' raised through that context, for example on the UI thread that started the call.
        Me.InvokeAsync("CloseSoftwarePackageGroupListRecursive", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageGroupListRecursiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwarePackageGroupListRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePackageGroupListRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The close has no return value, so the plain AsyncCompletedEventArgs is raised with
            ' no Results. Handlers must look at Error and Cancelled to know whether the handle was
            ' released.
            RaiseEvent CloseSoftwarePackageGroupListRecursiveCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request carries only sessionId, softwarePackageGroupId and the properties-required
    ''' object. Whatever the caller passes in the four ByRef arguments is never sent and is always
    ''' overwritten from the response. The two Specified flags are marked XmlIgnore, so they are not
    ''' elements of their own; they follow the serializer's Specified convention for the element of
    ''' the same base name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwarePackageProcedureGroupListRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwarePackageProcedureGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfSoftwarePackageProcedureGroupsSpecified As Boolean)
        ' Invoke returns the response parts in the order the ByRef parameters are declared:
        ' handle, its flag, total count, its flag.
        Dim results() As Object = Me.Invoke("OpenSoftwarePackageProcedureGroupListRecursive", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupPropertiesRequired})
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' A False flag means the response lacked that element. In that case the value in the slot
        ' before it should not be relied on, so callers check the flag before using the handle for
        ' a Get or Close.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' A nil total count arrives as a Nullable with no value. CType keeps it that way and does
        ' not turn it into zero.
        totalNoOfSoftwarePackageProcedureGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageProcedureGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Only the three inputs are sent. The handle and count come back through the End method once
    ''' the same response has been read.
    ''' </summary>
    Public Function BeginOpenSoftwarePackageProcedureGroupListRecursive(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenSoftwarePackageProcedureGroupListRecursive", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Reads the same index layout as the blocking Open, 0 to 3. If the two disagree, the handle
    ''' and the total count would be swapped for one of the two calling styles.
    ''' </summary>
    Public Sub EndOpenSoftwarePackageProcedureGroupListRecursive(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwarePackageProcedureGroups As System.Nullable(Of Long), ByRef totalNoOfSoftwarePackageProcedureGroupsSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwarePackageProcedureGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwarePackageProcedureGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Overloads Sub OpenSoftwarePackageProcedureGroupListRecursiveAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired)
        ' Forwards with a Nothing userState to the four-argument overload, so both overloads share
        ' one code path.
        Me.OpenSoftwarePackageProcedureGroupListRecursiveAsync(sessionId, softwarePackageGroupId, softwarePackageProcedureGroupPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenSoftwarePackageProcedureGroupListRecursiveAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupPropertiesRequired As SoftwarePackageProcedureGroupPropertiesRequired, ByVal userState As Object)
        ' Creates the handler delegate lazily, as the close operations do, so repeated Async opens
        ' reuse it.
        If (Me.OpenSoftwarePackageProcedureGroupListRecursiveOperationCompleted Is Nothing) Then
            Me.OpenSoftwarePackageProcedureGroupListRecursiveOperationCompleted = AddressOf Me.OnOpenSoftwarePackageProcedureGroupListRecursiveOperationCompleted
        End If
        ' The argument array mirrors the blocking Open's three inputs in order. The ByRef outputs
        ' have no place here because results reach the handler instead.
        Me.InvokeAsync("OpenSoftwarePackageProcedureGroupListRecursive", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupPropertiesRequired}, Me.OpenSoftwarePackageProcedureGroupListRecursiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwarePackageProcedureGroupListRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwarePackageProcedureGroupListRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the whole Results array, so a handler sees the same four
            ' slots that the End method unpacks.
            RaiseEvent OpenSoftwarePackageProcedureGroupListRecursiveCompleted(Me, New OpenSoftwarePackageProcedureGroupListRecursiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' With IsNullable true on the array, a nil return element becomes Nothing rather than an empty
    ''' array, so callers should test for Nothing before looping. Items are not nillable, so the
    ''' elements inside a returned array are not expected to be Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureGroupsRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureGroups As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageProcedureGroupsRecursiveReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedureGroupPropertiesArray", IsNullable:=false)> SoftwarePackageProcedureGroupProperties()
        ' noOfSoftwarePackageProcedureGroups and listHandle are sent exactly as given. Nothing on
        ' this side checks them, so a zero or negative count, or a handle from a different kind of
        ' list, is left for the server to accept or reject.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureGroupsRecursive", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedureGroups})
        ' The array is the only response part. A Nothing in slot 0 passes through CType as
        ' Nothing.
        Return CType(results(0),SoftwarePackageProcedureGroupProperties())
    End Function
    
    Public Function BeginGetSoftwarePackageProcedureGroupsRecursive(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three inputs in the same order as the blocking Get. The record array is fetched
        ' later by the End method.
        Return Me.BeginInvoke("GetSoftwarePackageProcedureGroupsRecursive", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedureGroups}, callback, asyncState)
    End Function
    
    Public Function EndGetSoftwarePackageProcedureGroupsRecursive(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureGroupProperties()
        ' EndInvoke rethrows a fault raised by the server during the Get, so this line, not the
        ' return, is where such errors appear.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwarePackageProcedureGroupProperties())
    End Function
    
    Public Overloads Sub GetSoftwarePackageProcedureGroupsRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureGroups As Long)
        ' Forwards with no userState.
        Me.GetSoftwarePackageProcedureGroupsRecursiveAsync(sessionId, listHandle, noOfSoftwarePackageProcedureGroups, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwarePackageProcedureGroupsRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedureGroups As Long, ByVal userState As Object)
        ' The delegate for this Get is created once per proxy instance and reused by later calls.
        If (Me.GetSoftwarePackageProcedureGroupsRecursiveOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureGroupsRecursiveOperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureGroupsRecursiveOperationCompleted
        End If
        ' Each call starts its own request. Several pages fetched concurrently through this method
        ' each raise their own completed event, and userState is how handlers tell them apart.
        Me.InvokeAsync("GetSoftwarePackageProcedureGroupsRecursive", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedureGroups}, Me.GetSoftwarePackageProcedureGroupsRecursiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageProcedureGroupsRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwarePackageProcedureGroupsRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args hold the raw Results. The record array is read from slot 0 of it, as
            ' in the End method.
            RaiseEvent GetSoftwarePackageProcedureGroupsRecursiveCompleted(Me, New GetSoftwarePackageProcedureGroupsRecursiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases a procedure group list handle. The wrapped request holds only sessionId and
    ''' listHandle, and the blocking form returns only after the server replies or faults.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwarePackageProcedureGroupListRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The response is not read. Success is indicated only by the absence of an exception.
        Me.Invoke("CloseSoftwarePackageProcedureGroupListRecursive", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseSoftwarePackageProcedureGroupListRecursive(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The argument order must follow the blocking Close's parameters, because the base class
        ' serializes by position.
        Return Me.BeginInvoke("CloseSoftwarePackageProcedureGroupListRecursive", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    Public Sub EndCloseSoftwarePackageProcedureGroupListRecursive(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from the asynchronous close. It must be paired with the IAsyncResult
        ' from the matching Begin call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageProcedureGroupListRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with a Nothing userState.
        Me.CloseSoftwarePackageProcedureGroupListRecursiveAsync(sessionId, listHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseSoftwarePackageProcedureGroupListRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseSoftwarePackageProcedureGroupListRecursiveOperationCompleted Is Nothing) Then
            ' The handler delegate is created lazily and cached, as the other Async starters do.
            Me.CloseSoftwarePackageProcedureGroupListRecursiveOperationCompleted = AddressOf Me.OnCloseSoftwarePackageProcedureGroupListRecursiveOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwarePackageProcedureGroupListRecursive", New Object() {sessionId, listHandle}, Me.CloseSoftwarePackageProcedureGroupListRecursiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwarePackageProcedureGroupListRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwarePackageProcedureGroupListRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like the other close handler, it raises AsyncCompletedEventArgs without Results,
            ' because the operation returns nothing.
            RaiseEvent CloseSoftwarePackageProcedureGroupListRecursiveCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a job container list under softwareJobContainerId. Its output layout matches the
    ''' procedure group Open: a list handle and a total count, each followed by a Specified flag.
    ''' The ByRef values are never sent, and the response overwrites them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwareJobContainerListRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' The request array holds exactly the three inputs, in declaration order.
        Dim results() As Object = Me.Invoke("OpenSoftwareJobContainerListRecursive", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired})
        ' Slot 0 is the handle that the job container Get and Close take as listHandle.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' A False flag means the response had no handle element, so the handle value cannot be
        ' used.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' Slots 2 and 3 are the container count and its presence flag. A nil count stays a
        ' Nullable with no value.
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Function BeginOpenSoftwareJobContainerListRecursive(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the same three-input request. Outputs are available only after the End method
        ' runs.
        Return Me.BeginInvoke("OpenSoftwareJobContainerListRecursive", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Sub EndOpenSoftwareJobContainerListRecursive(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' Uses the same slot order as the blocking Open. Keep the two in step if the response
        ' layout changes.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Overloads Sub OpenSoftwareJobContainerListRecursiveAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired)
        ' Forwards with no userState, which leaves this call without a state object for
        ' CancelAsync.
        Me.OpenSoftwareJobContainerListRecursiveAsync(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenSoftwareJobContainerListRecursiveAsync(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired As SoftwareJobContainerPropertiesRequired, ByVal userState As Object)
        ' The delegate is created on first use and reused afterwards.
        If (Me.OpenSoftwareJobContainerListRecursiveOperationCompleted Is Nothing) Then
            Me.OpenSoftwareJobContainerListRecursiveOperationCompleted = AddressOf Me.OnOpenSoftwareJobContainerListRecursiveOperationCompleted
        End If
        ' The call is started with the shared delegate. Results reach the handler below rather
        ' than any ByRef arguments.
        Me.InvokeAsync("OpenSoftwareJobContainerListRecursive", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired}, Me.OpenSoftwareJobContainerListRecursiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwareJobContainerListRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenSoftwareJobContainerListRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds typed args around the full four-slot Results array only when a handler is
            ' attached.
            RaiseEvent OpenSoftwareJobContainerListRecursiveCompleted(Me, New OpenSoftwareJobContainerListRecursiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns one page of job container records for a handle. With IsNullable true on the array, a
    ''' nil return becomes Nothing, so test for Nothing as well as for an empty array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainersRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwareJobContainersRecursiveReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerPropertiesArray", IsNullable:=false)> SoftwareJobContainerProperties()
        ' listHandle and noOfSoftwareJobContainers go out unchecked, so their limits are enforced
        ' only by the server, if at all.
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainersRecursive", New Object() {sessionId, listHandle, noOfSoftwareJobContainers})
        ' Slot 0 holds the whole record array. A Nothing there is returned as Nothing.
        Return CType(results(0),SoftwareJobContainerProperties())
    End Function
    
    Public Function BeginGetSoftwareJobContainersRecursive(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same inputs and order as the blocking Get. The callback and asyncState are handed
        ' straight to the base class.
        Return Me.BeginInvoke("GetSoftwareJobContainersRecursive", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, callback, asyncState)
    End Function
    
    Public Function EndGetSoftwareJobContainersRecursive(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties()
        ' Any server fault from this Get is rethrown here, before the cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),SoftwareJobContainerProperties())
    End Function
    
    Public Overloads Sub GetSoftwareJobContainersRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long)
        ' Forwards with a Nothing userState.
        Me.GetSoftwareJobContainersRecursiveAsync(sessionId, listHandle, noOfSoftwareJobContainers, Nothing)
    End Sub
    
    Public Overloads Sub GetSoftwareJobContainersRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal userState As Object)
        If (Me.GetSoftwareJobContainersRecursiveOperationCompleted Is Nothing) Then
            ' The completion delegate is created lazily, once per proxy instance.
            Me.GetSoftwareJobContainersRecursiveOperationCompleted = AddressOf Me.OnGetSoftwareJobContainersRecursiveOperationCompleted
        End If
        ' Each call issues an independent request. Concurrent pages are told apart in the handler
        ' through userState.
        Me.InvokeAsync("GetSoftwareJobContainersRecursive", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, Me.GetSoftwareJobContainersRecursiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwareJobContainersRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSoftwareJobContainersRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw Results. The record array is read from slot 0, as the
            ' End method reads it.
            RaiseEvent GetSoftwareJobContainersRecursiveCompleted(Me, New GetSoftwareJobContainersRecursiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases a job container list handle. Like the other closes, it sends sessionId and
    ''' listHandle and reads nothing back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwareJobContainerListRecursive(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Success is shown only by Invoke returning without throwing.
        Me.Invoke("CloseSoftwareJobContainerListRecursive", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseSoftwareJobContainerListRecursive(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Arguments are serialized by position, so the order here must match the blocking Close.
        Return Me.BeginInvoke("CloseSoftwareJobContainerListRecursive", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    Public Sub EndCloseSoftwareJobContainerListRecursive(ByVal asyncResult As System.IAsyncResult)
        ' Must be paired with the IAsyncResult from the matching Begin call. It rethrows any fault
        ' from the close.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseSoftwareJobContainerListRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with no userState.
        Me.CloseSoftwareJobContainerListRecursiveAsync(sessionId, listHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseSoftwareJobContainerListRecursiveAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The handler delegate is created on first use and cached for later closes.
        If (Me.CloseSoftwareJobContainerListRecursiveOperationCompleted Is Nothing) Then
            Me.CloseSoftwareJobContainerListRecursiveOperationCompleted = AddressOf Me.OnCloseSoftwareJobContainerListRecursiveOperationCompleted
        End If
        Me.InvokeAsync("CloseSoftwareJobContainerListRecursive", New Object() {sessionId, listHandle}, Me.CloseSoftwareJobContainerListRecursiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwareJobContainerListRecursiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseSoftwareJobContainerListRecursiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises plain AsyncCompletedEventArgs because the close has no return value. Handlers
            ' must read Error to see whether the server refused the handle.
            RaiseEvent CloseSoftwareJobContainerListRecursiveCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
