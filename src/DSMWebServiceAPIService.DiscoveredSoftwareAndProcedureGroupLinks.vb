' Client-side SOAP calls: four add or remove a set of IDs under one group ID, and three open, page
' through and close a per-unit list of discovered software. Each operation has a blocking form
' over Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and an event-based Async form over
' InvokeAsync whose private handler raises a matching event. Arguments go out as an Object array
' in parameter order, and results come back as an Object array read by position. The list calls
' need an order: the handle from OpenUnitDiscoveredSoftwareList is the listHandle that
' GetUnitDiscoveredSoftware and CloseUnitDiscoveredSoftwareList take.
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
    Public Sub LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageProcedureGroupIds() As String)
        ' Invoke serializes the three values in this array order into the wrapped request element
        ' and blocks until the reply arrives. A SOAP fault is thrown as a SoapException, so
        ' returning normally is the only sign of success. Because the array is marked nullable, a
        ' Nothing array goes out as a nil element and an empty array as an empty element. Each ID
        ' is written as its own stringElements item.
        Me.Invoke("LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSoftwarePackageProcedureGroupsToSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult is the token that
        ' the matching End method needs. When callback is not Nothing, it runs once the reply or
        ' the failure has arrived.
        Return Me.BeginInvoke("LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSoftwarePackageProcedureGroupsToSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke waits for the Begin-started call if it is still running and rethrows any
        ' failure from it. This operation has no results, so the returned array is dropped.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupIds() As String)
        ' Forwards Nothing as userState, so the completion event carries no caller state and this
        ' call cannot be singled out by a userState value.
        Me.LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupAsync(sessionId, softwarePackageGroupId, softwarePackageProcedureGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupIds() As String, ByVal userState As Object)
        ' The completion delegate is created on first use and then reused by every later Async
        ' call of this operation. Overlapping calls therefore share one handler and are told apart
        ' only by their userState.
        If (Me.LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupOperationCompleted = AddressOf Me.OnLinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupOperationCompleted
        End If
        ' InvokeAsync returns at once. When the call ends, the base class runs the delegate with
        ' an InvokeCompletedEventArgs through the synchronization context captured here, for
        ' example a UI thread.
        Me.InvokeAsync("LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupIds}, Me.LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base-class completion into the public event. For this void operation the Results
    ''' array is ignored, and only Error, Cancelled and UserState are passed on.
    ''' </summary>
    Private Sub OnLinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        ' The event's implicit backing field is Nothing while no handler is attached. In that case
        ' the outcome, including any Error, is discarded without notice.
        If (Not (Me.LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync always hands this handler an
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageProcedureGroupIds() As String)
        ' Uses the same request shape as the link call above, under the unlink operation name.
        ' Success is again shown only by Invoke not throwing, and the ID array follows the same
        ' nil and empty rules.
        Me.Invoke("UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroup(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the unlink call. The IAsyncResult it returns is the only way to finish the
        ' call through EndUnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroup.
        Return Me.BeginInvoke("UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroup(ByVal asyncResult As System.IAsyncResult)
        ' Any fault raised by the Begin-started unlink request is rethrown here.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupIds() As String)
        ' Convenience overload that forwards Nothing as the userState.
        Me.UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupAsync(sessionId, softwarePackageGroupId, softwarePackageProcedureGroupIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupAsync(ByVal sessionId As String, ByVal softwarePackageGroupId As String, ByVal softwarePackageProcedureGroupIds() As String, ByVal userState As Object)
        ' Creates the shared completion delegate once and reuses it, as for the link operation.
        If (Me.UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupOperationCompleted Is Nothing) Then
            Me.UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupOperationCompleted = AddressOf Me.OnUnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupOperationCompleted
        End If
        ' The operation name string must match the one used by the blocking and Begin forms,
        ' because it selects the SOAP method the base class sends.
        Me.InvokeAsync("UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroup", New Object() {sessionId, softwarePackageGroupId, softwarePackageProcedureGroupIds}, Me.UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupOperationCompleted(ByVal arg As Object)
        ' The unlink outcome is raised only when a handler is attached.
        If (Not (Me.UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the error, cancellation and user state reach handlers, since the operation
            ' returns no data.
            RaiseEvent UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageProcedureIds() As String)
        ' Unlike the two calls above, the group ID here is a procedure group and the array holds
        ' procedure IDs. The wire format is unchanged, with each ID in a stringElements item.
        Me.Invoke("LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSoftwarePackageProceduresToSoftwarePackageProcedureGroup(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of the procedure link. The caller must keep the result for the
        ' matching End method.
        Return Me.BeginInvoke("LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSoftwarePackageProceduresToSoftwarePackageProcedureGroup(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the Begin-started procedure link. The empty results are not
        ' read.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureIds() As String)
        ' Forwards Nothing as userState to the full overload.
        Me.LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupAsync(sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureIds() As String, ByVal userState As Object)
        ' Creates the delegate once and shares it across all Async calls of this operation.
        If (Me.LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupOperationCompleted Is Nothing) Then
            Me.LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupOperationCompleted = AddressOf Me.OnLinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupOperationCompleted
        End If
        ' The argument order must match the blocking form, because the base class maps values to
        ' request parts by position.
        Me.InvokeAsync("LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureIds}, Me.LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnLinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the completion is dropped, including any Error.
        If (Not (Me.LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePackageProcedureIds() As String)
        ' Removes the listed procedure IDs under the given procedure group. Its shape mirrors the
        ' procedure link call, and a fault again surfaces as an exception.
        Me.Invoke("UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroup(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of the procedure unlink. Pair it with
        ' EndUnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroup.
        Return Me.BeginInvoke("UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroup(ByVal asyncResult As System.IAsyncResult)
        ' Surfaces the outcome of the Begin-started unlink, throwing if it failed.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureIds() As String)
        ' Forwards Nothing as userState.
        Me.UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupAsync(sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupId As String, ByVal softwarePackageProcedureIds() As String, ByVal userState As Object)
        ' Lazily creates the shared completion delegate, as for the other operations.
        If (Me.UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupOperationCompleted Is Nothing) Then
            Me.UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupOperationCompleted = AddressOf Me.OnUnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupOperationCompleted
        End If
        Me.InvokeAsync("UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroup", New Object() {sessionId, softwarePackageProcedureGroupId, softwarePackageProcedureIds}, Me.UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupOperationCompleted(ByVal arg As Object)
        ' Raises the event only when a handler is attached.
        If (Not (Me.UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results are not forwarded for this void operation.
            RaiseEvent UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitDiscoveredSoftwareList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal discoveredSoftwarePropertiesRequired As DiscoveredSoftwarePropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDiscoveredSoftwares As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDiscoveredSoftwaresSpecified As Boolean)
        ' Only three values are sent. The four ByRef parameters are outputs filled from the reply,
        ' which is why they are missing from the argument array and marked XmlIgnore for the
        ' Specified flags.
        Dim results() As Object = Me.Invoke("OpenUnitDiscoveredSoftwareList", New Object() {sessionId, unitId, discoveredSoftwarePropertiesRequired})
        ' Results are read by position in reply order. If the reply carries the value 42,
        ' results(0) holds a boxed Long and the cast yields a Nullable holding 42. A nil element
        ' yields an empty Nullable, so callers must check HasValue before passing the handle on as
        ' a Long.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Each value is paired with a Boolean at the next position, following the XmlSerializer
        ' Specified pattern for whether the element was present in the reply.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total count comes from position 2, with its own presence flag at position 3. A
        ' missing or nil count leaves this Nullable empty.
        totalNoOfDiscoveredSoftwares = CType(results(2),System.Nullable(Of Long))
        totalNoOfDiscoveredSoftwaresSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitDiscoveredSoftwareList(ByVal sessionId As String, ByVal unitId As String, ByVal discoveredSoftwarePropertiesRequired As DiscoveredSoftwarePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Only the three request values are sent. The four outputs are delivered later through
        ' EndOpenUnitDiscoveredSoftwareList.
        Return Me.BeginInvoke("OpenUnitDiscoveredSoftwareList", New Object() {sessionId, unitId, discoveredSoftwarePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenUnitDiscoveredSoftwareList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfDiscoveredSoftwares As System.Nullable(Of Long), ByRef totalNoOfDiscoveredSoftwaresSpecified As Boolean)
        ' EndInvoke supplies the same four-element results array as the blocking call, so the
        ' positions read below must match those in OpenUnitDiscoveredSoftwareList. A failed call
        ' throws here before any output is assigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfDiscoveredSoftwares = CType(results(2),System.Nullable(Of Long))
        totalNoOfDiscoveredSoftwaresSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitDiscoveredSoftwareListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal discoveredSoftwarePropertiesRequired As DiscoveredSoftwarePropertiesRequired)
        ' Forwards Nothing as userState to the full overload.
        Me.OpenUnitDiscoveredSoftwareListAsync(sessionId, unitId, discoveredSoftwarePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitDiscoveredSoftwareListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal discoveredSoftwarePropertiesRequired As DiscoveredSoftwarePropertiesRequired, ByVal userState As Object)
        ' Creates the completion delegate once and shares it among all Async open calls.
        If (Me.OpenUnitDiscoveredSoftwareListOperationCompleted Is Nothing) Then
            Me.OpenUnitDiscoveredSoftwareListOperationCompleted = AddressOf Me.OnOpenUnitDiscoveredSoftwareListOperationCompleted
        End If
        ' The ByRef outputs of the blocking form have no place here. The handle and total reach
        ' callers only through the completion event's arguments.
        Me.InvokeAsync("OpenUnitDiscoveredSoftwareList", New Object() {sessionId, unitId, discoveredSoftwarePropertiesRequired}, Me.OpenUnitDiscoveredSoftwareListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenUnitDiscoveredSoftwareListOperationCompleted(ByVal arg As Object)
        ' Skips the event entirely when no handler is subscribed.
        If (Not (Me.OpenUnitDiscoveredSoftwareListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the void operations, the whole Results array is passed to
            ' OpenUnitDiscoveredSoftwareListCompletedEventArgs, so handlers can reach the handle
            ' and the total from it.
            RaiseEvent OpenUnitDiscoveredSoftwareListCompleted(Me, New OpenUnitDiscoveredSoftwareListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitDiscoveredSoftware(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfDiscoveredSoftwares As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitDiscoveredSoftwareReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("discoveredSoftwarePropertiesArray", IsNullable:=false)> DiscoveredSoftwareProperties()
        ' listHandle and noOfDiscoveredSoftwares are plain Longs. A Nullable handle from the open
        ' call must be unwrapped first, and an empty one throws InvalidOperationException on
        ' .Value before any request is sent.
        Dim results() As Object = Me.Invoke("GetUnitDiscoveredSoftware", New Object() {sessionId, listHandle, noOfDiscoveredSoftwares})
        ' The reply array element is declared nullable and its items are not, so this cast can
        ' yield Nothing as well as an array of any length. Callers iterating the result must allow
        ' for both.
        Return CType(results(0),DiscoveredSoftwareProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitDiscoveredSoftware(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfDiscoveredSoftwares As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts a batch request without blocking. The array arrives only through
        ' EndGetUnitDiscoveredSoftware.
        Return Me.BeginInvoke("GetUnitDiscoveredSoftware", New Object() {sessionId, listHandle, noOfDiscoveredSoftwares}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitDiscoveredSoftware(ByVal asyncResult As System.IAsyncResult) As DiscoveredSoftwareProperties()
        ' Throws if the Begin-started request failed. Otherwise the array of results has the same
        ' layout as in the blocking form.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reads position 0 only, which may be Nothing for a nil reply element.
        Return CType(results(0),DiscoveredSoftwareProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitDiscoveredSoftwareAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfDiscoveredSoftwares As Long)
        ' Forwards Nothing as userState.
        Me.GetUnitDiscoveredSoftwareAsync(sessionId, listHandle, noOfDiscoveredSoftwares, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitDiscoveredSoftwareAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfDiscoveredSoftwares As Long, ByVal userState As Object)
        ' Creates the shared completion delegate on the first Async fetch and reuses it
        ' afterwards.
        If (Me.GetUnitDiscoveredSoftwareOperationCompleted Is Nothing) Then
            Me.GetUnitDiscoveredSoftwareOperationCompleted = AddressOf Me.OnGetUnitDiscoveredSoftwareOperationCompleted
        End If
        ' Overlapping fetches on the same handle share this delegate, so a distinct userState is
        ' the only way to match each completion to its request.
        Me.InvokeAsync("GetUnitDiscoveredSoftware", New Object() {sessionId, listHandle, noOfDiscoveredSoftwares}, Me.GetUnitDiscoveredSoftwareOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitDiscoveredSoftwareOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUnitDiscoveredSoftwareCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results go to GetUnitDiscoveredSoftwareCompletedEventArgs, which is where handlers
            ' get the fetched array.
            RaiseEvent GetUnitDiscoveredSoftwareCompleted(Me, New GetUnitDiscoveredSoftwareCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitDiscoveredSoftwareList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Sends the handle back as the final step of the open, get, close sequence. A fault
        ' surfaces as an exception from Invoke, and nothing is returned.
        Me.Invoke("CloseUnitDiscoveredSoftwareList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitDiscoveredSoftwareList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking close. Finish it with EndCloseUnitDiscoveredSoftwareList to learn whether
        ' it failed.
        Return Me.BeginInvoke("CloseUnitDiscoveredSoftwareList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitDiscoveredSoftwareList(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any failure of the Begin-started close.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitDiscoveredSoftwareListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards Nothing as userState.
        Me.CloseUnitDiscoveredSoftwareListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitDiscoveredSoftwareListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it for every later Async close.
        If (Me.CloseUnitDiscoveredSoftwareListOperationCompleted Is Nothing) Then
            Me.CloseUnitDiscoveredSoftwareListOperationCompleted = AddressOf Me.OnCloseUnitDiscoveredSoftwareListOperationCompleted
        End If
        ' Only the session and handle are sent, in the same order as the blocking form.
        Me.InvokeAsync("CloseUnitDiscoveredSoftwareList", New Object() {sessionId, listHandle}, Me.CloseUnitDiscoveredSoftwareListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseUnitDiscoveredSoftwareListOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, a failed close is not reported anywhere.
        If (Not (Me.CloseUnitDiscoveredSoftwareListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like the other void operations, only the error, cancellation and user state reach
            ' handlers.
            RaiseEvent CloseUnitDiscoveredSoftwareListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
