' Extends the SOAP client proxy class with calls that link and unlink software policies to unit
' groups, unlink package procedures from a procedure group, delete software jobs and policies by
' name, and read a domain's properties. Each remote operation follows the same shape: a blocking
' method that calls Invoke with the operation name and an ordered argument array, a Begin/End pair
' built on BeginInvoke and EndInvoke, and an Async pair that calls InvokeAsync with a cached
' completion delegate whose handler raises the matching Completed event. For one operation, the
' name string and the order of the arguments must stay the same across all of its variants,
' because the base class maps the array onto the wrapped SOAP parameters by position. GetDomain is
' the only operation here that returns a value, so the other completion events carry only the
' error, the cancellation flag and the caller's user state.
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
    ''' Completion handler for the event-based UnsealSoftwarePoliciesByName call; the base class
    ''' hands it an InvokeCompletedEventArgs boxed as Object.
    ''' </summary>
    Private Sub OnUnsealSoftwarePoliciesByNameOperationCompleted(ByVal arg As Object)
        ' UnsealSoftwarePoliciesByNameCompletedEvent is the hidden backing field that VB creates
        ' for the event. It is Nothing while no handler is attached, and in that case the outcome,
        ' including any error, is silently dropped.
        If (Not (Me.UnsealSoftwarePoliciesByNameCompletedEvent) Is Nothing) Then
            ' The cast cannot fail for callbacks raised by InvokeAsync, because that method always
            ' passes this args type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation returns no data, so only Error, Cancelled and UserState are copied
            ' into a plain AsyncCompletedEventArgs. Callers must check Error themselves, since the
            ' failure is reported here and not thrown.
            RaiseEvent UnsealSoftwarePoliciesByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub LinkSoftwarePoliciesToUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), _
            System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePolicyIds() As String)
        ' Blocking call: the three arguments are serialized in this order into a wrapper element
        ' named after the operation. Each Nothing string or array is written as xsi:nil because of
        ' IsNullable:=true. For example, ids {"a","b"} become two stringElements children under
        ' softwarePolicyIds. A SOAP fault is thrown here as an exception.
        Me.Invoke("LinkSoftwarePoliciesToUnitGroup", New Object() {sessionId, unitGroupId, softwarePolicyIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSoftwarePoliciesToUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal softwarePolicyIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The callback runs when the response arrives,
        ' and asyncState is returned unchanged in the IAsyncResult.
        Return Me.BeginInvoke("LinkSoftwarePoliciesToUnitGroup", New Object() {sessionId, unitGroupId, softwarePolicyIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSoftwarePoliciesToUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Must be called with the IAsyncResult from the matching Begin method. It waits if the
        ' call is still running, and it rethrows any transport or SOAP fault from the call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePoliciesToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal softwarePolicyIds() As String)
        ' Convenience overload: passes Nothing as the user state, so the Completed event cannot
        ' tell this call apart from others by its UserState.
        Me.LinkSoftwarePoliciesToUnitGroupAsync(sessionId, unitGroupId, softwarePolicyIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePoliciesToUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal softwarePolicyIds() As String, ByVal userState As Object)
        ' The delegate is created lazily on the first async call and then reused, so every later
        ' call shares one delegate instance pointing at the handler below.
        If (Me.LinkSoftwarePoliciesToUnitGroupOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions are routed back through this
            ' proxy's own event.
            Me.LinkSoftwarePoliciesToUnitGroupOperationCompleted = AddressOf Me.OnLinkSoftwarePoliciesToUnitGroupOperationCompleted
        End If
        ' InvokeAsync returns at once. The delegate is later called through the synchronization
        ' context that was current when this call started, so UI handlers run on the calling
        ' thread. userState identifies the call for CancelAsync and is returned in the event args.
        Me.InvokeAsync("LinkSoftwarePoliciesToUnitGroup", New Object() {sessionId, unitGroupId, softwarePolicyIds}, Me.LinkSoftwarePoliciesToUnitGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished LinkSoftwarePoliciesToUnitGroupAsync call, whether it succeeded,
    ''' failed or was cancelled.
    ''' </summary>
    Private Sub OnLinkSoftwarePoliciesToUnitGroupOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the completion is ignored; a failed link is then never
        ' reported to anyone.
        If (Not (Me.LinkSoftwarePoliciesToUnitGroupCompletedEvent) Is Nothing) Then
            ' The arg always comes from InvokeAsync and therefore holds the error, cancellation
            ' and state of this one call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Any result array is discarded because the operation is a Sub; only status
            ' information reaches the subscribers.
            RaiseEvent LinkSoftwarePoliciesToUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="LinkSoftwarePoliciesToUnitGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub LinkSoftwarePoliciesToUnitGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), _
            System.Xml.Serialization.XmlArrayItemAttribute("softwarePolicyPropertiesByName", IsNullable:=false)> ByVal arrayofSoftwarePolicyPropertiesByName() As SoftwarePolicyPropertiesByName)
        ' Name-based variant: the unit group and the policies are sent as property objects instead
        ' of ids. The attribute sets the expected response wrapper to
        ' LinkSoftwarePoliciesToUnitGroupResponseByName, so a differently named response element
        ' would not match. Nothing items inside the array are omitted (IsNullable:=false), while a
        ' Nothing array is sent as nil.
        Me.Invoke("LinkSoftwarePoliciesToUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayofSoftwarePolicyPropertiesByName})
    End Sub
    
    '''<remarks/>
    Public Function BeginLinkSoftwarePoliciesToUnitGroupByName(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayofSoftwarePolicyPropertiesByName() As SoftwarePolicyPropertiesByName, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same arguments in the same order as the blocking call; the operation name string must
        ' match it exactly, or the base class cannot find the method's SOAP metadata.
        Return Me.BeginInvoke("LinkSoftwarePoliciesToUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayofSoftwarePolicyPropertiesByName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndLinkSoftwarePoliciesToUnitGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' Completes the Begin call and surfaces its exception; there is no return value to read.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePoliciesToUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayofSoftwarePolicyPropertiesByName() As SoftwarePolicyPropertiesByName)
        ' Forwards to the four-argument overload with a Nothing user state.
        Me.LinkSoftwarePoliciesToUnitGroupByNameAsync(sessionId, unitGroupPropertiesByName, arrayofSoftwarePolicyPropertiesByName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LinkSoftwarePoliciesToUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayofSoftwarePolicyPropertiesByName() As SoftwarePolicyPropertiesByName, ByVal userState As Object)
        ' Same lazy, one-time delegate setup as the other operations, kept in this operation's own
        ' field so that completions of different operations never mix.
        If (Me.LinkSoftwarePoliciesToUnitGroupByNameOperationCompleted Is Nothing) Then
            ' Points the cached delegate at the ByName handler that follows.
            Me.LinkSoftwarePoliciesToUnitGroupByNameOperationCompleted = AddressOf Me.OnLinkSoftwarePoliciesToUnitGroupByNameOperationCompleted
        End If
        ' Queues the name-based request; the outcome arrives only through
        ' LinkSoftwarePoliciesToUnitGroupByNameCompleted.
        Me.InvokeAsync("LinkSoftwarePoliciesToUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayofSoftwarePolicyPropertiesByName}, Me.LinkSoftwarePoliciesToUnitGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Translates the base class's completion args into the public completed event for the ByName
    ''' link.
    ''' </summary>
    Private Sub OnLinkSoftwarePoliciesToUnitGroupByNameOperationCompleted(ByVal arg As Object)
        ' The guard on the backing field avoids building event args when no handler is attached.
        If (Not (Me.LinkSoftwarePoliciesToUnitGroupByNameCompletedEvent) Is Nothing) Then
            ' The direct cast relies on InvokeAsync always supplying InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is Nothing on success, and Cancelled is True only when CancelAsync was called
            ' with this call's userState.
            RaiseEvent LinkSoftwarePoliciesToUnitGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub UnlinkSoftwarePoliciesFromUnitGroup(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), _
            System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePolicyIds() As String)
        ' Blocking unlink by ids; it mirrors LinkSoftwarePoliciesToUnitGroup field for field,
        ' including the stringElements item name. An empty array is sent as an empty element, not
        ' as nil.
        Me.Invoke("UnlinkSoftwarePoliciesFromUnitGroup", New Object() {sessionId, unitGroupId, softwarePolicyIds})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSoftwarePoliciesFromUnitGroup(ByVal sessionId As String, ByVal unitGroupId As String, ByVal softwarePolicyIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the id-based unlink; it pairs with
        ' EndUnlinkSoftwarePoliciesFromUnitGroup.
        Return Me.BeginInvoke("UnlinkSoftwarePoliciesFromUnitGroup", New Object() {sessionId, unitGroupId, softwarePolicyIds}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSoftwarePoliciesFromUnitGroup(ByVal asyncResult As System.IAsyncResult)
        ' Blocks until the unlink finishes and rethrows any fault from it.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePoliciesFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal softwarePolicyIds() As String)
        ' Forwards with a Nothing user state.
        Me.UnlinkSoftwarePoliciesFromUnitGroupAsync(sessionId, unitGroupId, softwarePolicyIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePoliciesFromUnitGroupAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal softwarePolicyIds() As String, ByVal userState As Object)
        ' The delegate is created only on the first asynchronous unlink.
        If (Me.UnlinkSoftwarePoliciesFromUnitGroupOperationCompleted Is Nothing) Then
            ' Binds the cached delegate to the unlink completion handler below.
            Me.UnlinkSoftwarePoliciesFromUnitGroupOperationCompleted = AddressOf Me.OnUnlinkSoftwarePoliciesFromUnitGroupOperationCompleted
        End If
        ' Starts the unlink; the argument order matches the blocking method.
        Me.InvokeAsync("UnlinkSoftwarePoliciesFromUnitGroup", New Object() {sessionId, unitGroupId, softwarePolicyIds}, Me.UnlinkSoftwarePoliciesFromUnitGroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the id-based unlink.
    ''' </summary>
    Private Sub OnUnlinkSoftwarePoliciesFromUnitGroupOperationCompleted(ByVal arg As Object)
        ' Without subscribers the result is dropped, errors included.
        If (Not (Me.UnlinkSoftwarePoliciesFromUnitGroupCompletedEvent) Is Nothing) Then
            ' Unpacks the status of the finished call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the unlink event with status only; no data is returned.
            RaiseEvent UnlinkSoftwarePoliciesFromUnitGroupCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="UnlinkSoftwarePoliciesFromUnitGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub UnlinkSoftwarePoliciesFromUnitGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), _
            System.Xml.Serialization.XmlArrayItemAttribute("softwarePolicyPropertiesByName", IsNullable:=false)> ByVal arrayofSoftwarePolicyPropertiesByName() As SoftwarePolicyPropertiesByName)
        ' Name-based unlink: it expects the UnlinkSoftwarePoliciesFromUnitGroupResponseByName
        ' response element and omits any Nothing entries in the policy array.
        Me.Invoke("UnlinkSoftwarePoliciesFromUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayofSoftwarePolicyPropertiesByName})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSoftwarePoliciesFromUnitGroupByName(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayofSoftwarePolicyPropertiesByName() As SoftwarePolicyPropertiesByName, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the name-based unlink; the argument order must stay as in the
        ' blocking method.
        Return Me.BeginInvoke("UnlinkSoftwarePoliciesFromUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayofSoftwarePolicyPropertiesByName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSoftwarePoliciesFromUnitGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' Ends the name-based unlink and rethrows any error from it.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePoliciesFromUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayofSoftwarePolicyPropertiesByName() As SoftwarePolicyPropertiesByName)
        ' Forwards with a Nothing user state.
        Me.UnlinkSoftwarePoliciesFromUnitGroupByNameAsync(sessionId, unitGroupPropertiesByName, arrayofSoftwarePolicyPropertiesByName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePoliciesFromUnitGroupByNameAsync(ByVal sessionId As String, ByVal unitGroupPropertiesByName As UnitGroupPropertiesByName, ByVal arrayofSoftwarePolicyPropertiesByName() As SoftwarePolicyPropertiesByName, ByVal userState As Object)
        ' Lazy, one-time delegate creation for this operation.
        If (Me.UnlinkSoftwarePoliciesFromUnitGroupByNameOperationCompleted Is Nothing) Then
            ' Binds the delegate to the ByName unlink handler.
            Me.UnlinkSoftwarePoliciesFromUnitGroupByNameOperationCompleted = AddressOf Me.OnUnlinkSoftwarePoliciesFromUnitGroupByNameOperationCompleted
        End If
        ' Queues the request; the outcome is reported through
        ' UnlinkSoftwarePoliciesFromUnitGroupByNameCompleted.
        Me.InvokeAsync("UnlinkSoftwarePoliciesFromUnitGroupByName", New Object() {sessionId, unitGroupPropertiesByName, arrayofSoftwarePolicyPropertiesByName}, Me.UnlinkSoftwarePoliciesFromUnitGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the completion args for the name-based unlink.
    ''' </summary>
    Private Sub OnUnlinkSoftwarePoliciesFromUnitGroupByNameOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field before raising the event.
        If (Not (Me.UnlinkSoftwarePoliciesFromUnitGroupByNameCompletedEvent) Is Nothing) Then
            ' The cast is valid for every completion produced by InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only status values are forwarded to subscribers.
            RaiseEvent UnlinkSoftwarePoliciesFromUnitGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteSoftwareJobsInComputerResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub DeleteSoftwareJobsInComputerByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal computerHostName As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareByName As SoftwareByName)
        ' Sends a host name and a SoftwareByName object; the response wrapper is
        ' DeleteSoftwareJobsInComputerResponseByName. Each Nothing argument is sent as nil instead
        ' of being left out.
        Me.Invoke("DeleteSoftwareJobsInComputerByName", New Object() {sessionId, computerHostName, softwareByName})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteSoftwareJobsInComputerByName(ByVal sessionId As String, ByVal computerHostName As String, ByVal softwareByName As SoftwareByName, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the job deletion; the order is session, host name, software.
        Return Me.BeginInvoke("DeleteSoftwareJobsInComputerByName", New Object() {sessionId, computerHostName, softwareByName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteSoftwareJobsInComputerByName(ByVal asyncResult As System.IAsyncResult)
        ' Ends the deletion and rethrows any failure from it.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwareJobsInComputerByNameAsync(ByVal sessionId As String, ByVal computerHostName As String, ByVal softwareByName As SoftwareByName)
        ' Forwards with a Nothing user state.
        Me.DeleteSoftwareJobsInComputerByNameAsync(sessionId, computerHostName, softwareByName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwareJobsInComputerByNameAsync(ByVal sessionId As String, ByVal computerHostName As String, ByVal softwareByName As SoftwareByName, ByVal userState As Object)
        ' Creates the completion delegate once and reuses it afterwards.
        If (Me.DeleteSoftwareJobsInComputerByNameOperationCompleted Is Nothing) Then
            ' Binds the delegate to the job-deletion handler.
            Me.DeleteSoftwareJobsInComputerByNameOperationCompleted = AddressOf Me.OnDeleteSoftwareJobsInComputerByNameOperationCompleted
        End If
        ' Starts the deletion without blocking.
        Me.InvokeAsync("DeleteSoftwareJobsInComputerByName", New Object() {sessionId, computerHostName, softwareByName}, Me.DeleteSoftwareJobsInComputerByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the job deletion.
    ''' </summary>
    Private Sub OnDeleteSoftwareJobsInComputerByNameOperationCompleted(ByVal arg As Object)
        ' Nothing is raised if no handler is attached.
        If (Not (Me.DeleteSoftwareJobsInComputerByNameCompletedEvent) Is Nothing) Then
            ' Unpacks the completion status.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Error, Cancelled and UserState unchanged.
            RaiseEvent DeleteSoftwareJobsInComputerByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureGroupName As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedure", IsNullable:=false)> ByVal softwarePackageProcedures() As SoftwarePackageProcedure)
        ' Identifies the procedure group by name, while the procedures travel as full
        ' SoftwarePackageProcedure objects, each under a softwarePackageProcedure item element;
        ' Nothing items are skipped.
        Me.Invoke("UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByName", New Object() {sessionId, softwarePackageProcedureGroupName, softwarePackageProcedures})
    End Sub
    
    '''<remarks/>
    Public Function BeginUnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByName(ByVal sessionId As String, ByVal softwarePackageProcedureGroupName As String, ByVal softwarePackageProcedures() As SoftwarePackageProcedure, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the procedure unlink.
        Return Me.BeginInvoke("UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByName", New Object() {sessionId, softwarePackageProcedureGroupName, softwarePackageProcedures}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndUnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByName(ByVal asyncResult As System.IAsyncResult)
        ' Ends the procedure unlink and rethrows any error from it.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupName As String, ByVal softwarePackageProcedures() As SoftwarePackageProcedure)
        ' Forwards with a Nothing user state.
        Me.UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameAsync(sessionId, softwarePackageProcedureGroupName, softwarePackageProcedures, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameAsync(ByVal sessionId As String, ByVal softwarePackageProcedureGroupName As String, ByVal softwarePackageProcedures() As SoftwarePackageProcedure, ByVal userState As Object)
        ' One-time lazy creation of this operation's delegate.
        If (Me.UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameOperationCompleted Is Nothing) Then
            ' Binds the delegate to the procedure-unlink handler.
            Me.UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameOperationCompleted = AddressOf Me.OnUnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameOperationCompleted
        End If
        ' Queues the procedure unlink; the argument order matches the blocking method.
        Me.InvokeAsync("UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByName", New Object() {sessionId, softwarePackageProcedureGroupName, softwarePackageProcedures}, Me.UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the procedure unlink.
    ''' </summary>
    Private Sub OnUnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameOperationCompleted(ByVal arg As Object)
        ' Completions are dropped when no handler is attached.
        If (Not (Me.UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameCompletedEvent) Is Nothing) Then
            ' Unpacks the completion status.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with status only.
            RaiseEvent UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="DeleteSoftwarePoliciesResponseByName", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Sub DeleteSoftwarePoliciesByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), _
            System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal softwarePolicyNames() As String)
        ' Only two arguments here: the session and the policy names. Each name is wrapped in a
        ' stringElements item, for example {"p1"} becomes one stringElements element holding p1.
        Me.Invoke("DeleteSoftwarePoliciesByName", New Object() {sessionId, softwarePolicyNames})
    End Sub
    
    '''<remarks/>
    Public Function BeginDeleteSoftwarePoliciesByName(ByVal sessionId As String, ByVal softwarePolicyNames() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the policy deletion; the array has two arguments to match the
        ' blocking call.
        Return Me.BeginInvoke("DeleteSoftwarePoliciesByName", New Object() {sessionId, softwarePolicyNames}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndDeleteSoftwarePoliciesByName(ByVal asyncResult As System.IAsyncResult)
        ' Ends the deletion and rethrows any fault from it.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwarePoliciesByNameAsync(ByVal sessionId As String, ByVal softwarePolicyNames() As String)
        ' Forwards with a Nothing user state.
        Me.DeleteSoftwarePoliciesByNameAsync(sessionId, softwarePolicyNames, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSoftwarePoliciesByNameAsync(ByVal sessionId As String, ByVal softwarePolicyNames() As String, ByVal userState As Object)
        ' Lazy one-time delegate setup for the policy deletion.
        If (Me.DeleteSoftwarePoliciesByNameOperationCompleted Is Nothing) Then
            ' Binds the delegate to the deletion handler.
            Me.DeleteSoftwarePoliciesByNameOperationCompleted = AddressOf Me.OnDeleteSoftwarePoliciesByNameOperationCompleted
        End If
        ' Starts the deletion without blocking.
        Me.InvokeAsync("DeleteSoftwarePoliciesByName", New Object() {sessionId, softwarePolicyNames}, Me.DeleteSoftwarePoliciesByNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the policy deletion by name.
    ''' </summary>
    Private Sub OnDeleteSoftwarePoliciesByNameOperationCompleted(ByVal arg As Object)
        ' Without subscribers the completion is ignored.
        If (Not (Me.DeleteSoftwarePoliciesByNameCompletedEvent) Is Nothing) Then
            ' Unpacks the completion status.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards only the status values.
            RaiseEvent DeleteSoftwarePoliciesByNameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomain(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainUUID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal domainPropertiesRequired As DomainPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("domainProperties", IsNullable:=true)> DomainProperties
        ' Invoke returns the return value first, followed by any out values; GetDomain has no out
        ' parameters, so the array holds the domainProperties element.
        Dim results() As Object = Me.Invoke("GetDomain", New Object() {sessionId, domainUUID, domainPropertiesRequired})
        ' Because the return element is nillable, a nil response comes back as Nothing instead of
        ' raising an error, so callers must check for it.
        Return CType(results(0),DomainProperties)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDomain(ByVal sessionId As String, ByVal domainUUID As String, ByVal domainPropertiesRequired As DomainPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of GetDomain; the result is read later with EndGetDomain.
        Return Me.BeginInvoke("GetDomain", New Object() {sessionId, domainUUID, domainPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDomain(ByVal asyncResult As System.IAsyncResult) As DomainProperties
        ' Blocks until the response arrives and rethrows any fault, then returns the same result
        ' array that Invoke would have returned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as in the blocking call; it may also yield Nothing for a nil response.
        Return CType(results(0),DomainProperties)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDomainAsync(ByVal sessionId As String, ByVal domainUUID As String, ByVal domainPropertiesRequired As DomainPropertiesRequired)
        ' Passes Nothing as the user state to the four-argument overload.
        Me.GetDomainAsync(sessionId, domainUUID, domainPropertiesRequired, Nothing)
    End Sub
    
End Class
