' Client-side SOAP proxy members that call a remote web service for OSIM target lookups, unit
' group computer member lists, image flag descriptions and asset script job creation. Each
' operation comes in up to four forms: a blocking call through Invoke, a Begin/End pair over
' BeginInvoke and EndInvoke, and event-based Async overloads that go through InvokeAsync to a
' private completion handler, which raises a Completed event. Every form sends the operation name
' and an object array of arguments in parameter order. The blocking and End methods read the reply
' array by fixed position, so that order must match the service's response elements. List work is
' handle based: an open call returns a handle and a total, later calls pass a handle and a count
' to fetch, and a close call takes a handle back.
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
    ''' Starts GetOSIMTargets without blocking. The user state comes back unchanged in the Completed
    ''' event's arguments, so a caller with several calls in flight can tell them apart.
    ''' </summary>
    Public Overloads Sub GetOSIMTargetsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfOSIMTargets As Long, ByVal userState As Object)
        ' The completion delegate is created on the first Async call and kept in the member, so
        ' every later call reuses one delegate instead of building a new one each time.
        If (Me.GetOSIMTargetsOperationCompleted Is Nothing) Then
            Me.GetOSIMTargetsOperationCompleted = AddressOf Me.OnGetOSIMTargetsOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the base class calls the stored
        ' delegate with an InvokeCompletedEventArgs that holds the results, any error, the cancel
        ' flag and the user state.
        Me.InvokeAsync("GetOSIMTargets", New Object() {sessionId, listHandle, noOfOSIMTargets}, Me.GetOSIMTargetsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback handed to InvokeAsync. It turns the base class's generic arguments into
    ''' the typed event arguments for GetOSIMTargets and raises GetOSIMTargetsCompleted.
    ''' </summary>
    Private Sub OnGetOSIMTargetsOperationCompleted(ByVal arg As Object)
        ' GetOSIMTargetsCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' event. When no handler is attached, the handler returns early and never builds the event
        ' arguments.
        If (Not (Me.GetOSIMTargetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is passed on without being unpacked. If the call failed or was
            ' cancelled, Error or Cancelled is set and the typed arguments should not be read for
            ' a result.
            RaiseEvent GetOSIMTargetsCompleted(Me, New GetOSIMTargetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped, literal document style: the two arguments travel as child elements of one request
    ''' element named after the operation. IsNullable on sessionId makes a Nothing session go out as
    ''' an explicit nil element rather than being left out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseOSIMTargetList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' No value comes back, so the returned results array is ignored. A SOAP fault from the
        ' service is raised here as an exception on the calling thread.
        Me.Invoke("CloseOSIMTargetList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Sends the same request as CloseOSIMTargetList without blocking. The returned IAsyncResult
    ''' must later be passed to EndCloseOSIMTargetList to finish the call and surface any fault.
    ''' </summary>
    Public Function BeginCloseOSIMTargetList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseOSIMTargetList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the call started by BeginCloseOSIMTargetList completes. It rethrows any error
    ''' from the exchange and returns nothing, because the operation has no output.
    ''' </summary>
    Public Sub EndCloseOSIMTargetList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as the user state. The Completed event then carries
    ''' no token, so it cannot tell concurrent close calls apart.
    ''' </summary>
    Public Overloads Sub CloseOSIMTargetListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseOSIMTargetListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy, cached delegate setup as GetOSIMTargetsAsync, applied to the close operation.
    ''' </summary>
    Public Overloads Sub CloseOSIMTargetListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseOSIMTargetListOperationCompleted Is Nothing) Then
            Me.CloseOSIMTargetListOperationCompleted = AddressOf Me.OnCloseOSIMTargetListOperationCompleted
        End If
        Me.InvokeAsync("CloseOSIMTargetList", New Object() {sessionId, listHandle}, Me.CloseOSIMTargetListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CloseOSIMTargetListCompleted once the asynchronous close finishes.
    ''' </summary>
    Private Sub OnCloseOSIMTargetListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseOSIMTargetListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A plain AsyncCompletedEventArgs is enough here, because the operation returns no
            ' data; only the error, the cancel flag and the user state are passed on.
            RaiseEvent CloseOSIMTargetListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Request: the session, the group id, an optional filter array (each filter is an element
    ''' named computerPropertyFilterArray), a match-all flag, a sort property with its direction,
    ''' and the set of properties to return. The four ByRef parameters are filled from the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitGroupComputerMembersList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlArray(IsNullable:=true), System.Xml.Serialization.XmlArrayItem("computerPropertyFilterArray", IsNullable:=false)> ByVal computerPropertyFilters() As ComputerPropertyFilter2, ByVal matchAll As Boolean, ByVal sortProperty As ComputerProperty2, ByVal ascending As Boolean, ByVal computerPropertiesRequired As ComputerPropertiesRequired2, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfComputers As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfComputersSpecified As Boolean)
        ' For this Sub the reply array holds only the output values, so index 0 is the first ByRef
        ' output rather than a return value.
        Dim results() As Object = Me.Invoke("OpenUnitGroupComputerMembersList2", New Object() {sessionId, unitGroupId, computerPropertyFilters, matchAll, sortProperty, ascending, computerPropertiesRequired})
        ' When the reply leaves the handle out, the slot is Nothing and the CType yields a
        ' Nullable with no value instead of throwing.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' Each Specified flag is read from the slot just after its value. For example, a reply
        ' array of {12L, True, 340L, True} gives handle 12 and a total of 340, with both flags
        ' True.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total covers the whole list, not one page, so a caller can work out how many fetch
        ' calls are needed. With 340 members and 100 per fetch, that is four calls.
        totalNoOfComputers = CType(results(2),System.Nullable(Of Long))
        totalNoOfComputersSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Starts the open call without blocking. The outputs can only be read by passing the returned
    ''' IAsyncResult to EndOpenUnitGroupComputerMembersList2.
    ''' </summary>
    Public Function BeginOpenUnitGroupComputerMembersList2(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerPropertyFilters() As ComputerPropertyFilter2, ByVal matchAll As Boolean, ByVal sortProperty As ComputerProperty2, ByVal ascending As Boolean, ByVal computerPropertiesRequired As ComputerPropertiesRequired2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenUnitGroupComputerMembersList2", New Object() {sessionId, unitGroupId, computerPropertyFilters, matchAll, sortProperty, ascending, computerPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Finishes the asynchronous open and fills the same four outputs, in the same slot order, as
    ''' the blocking method.
    ''' </summary>
    Public Sub EndOpenUnitGroupComputerMembersList2(ByVal asyncResult As System.IAsyncResult, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfComputers As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfComputersSpecified As Boolean)
        ' EndInvoke blocks if the call has not completed yet, and it rethrows any fault before the
        ' slots are read.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfComputers = CType(results(2),System.Nullable(Of Long))
        totalNoOfComputersSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Overload without a user state; it forwards Nothing as the token.
    ''' </summary>
    Public Overloads Sub OpenUnitGroupComputerMembersList2Async(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerPropertyFilters() As ComputerPropertyFilter2, ByVal matchAll As Boolean, ByVal sortProperty As ComputerProperty2, ByVal ascending As Boolean, ByVal computerPropertiesRequired As ComputerPropertiesRequired2)
        Me.OpenUnitGroupComputerMembersList2Async(sessionId, unitGroupId, computerPropertyFilters, matchAll, sortProperty, ascending, computerPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based form of the open call. The ByRef outputs are not available here; they reach the
    ''' caller through the Results carried in the Completed event arguments.
    ''' </summary>
    Public Overloads Sub OpenUnitGroupComputerMembersList2Async(ByVal sessionId As String, ByVal unitGroupId As String, ByVal computerPropertyFilters() As ComputerPropertyFilter2, ByVal matchAll As Boolean, ByVal sortProperty As ComputerProperty2, ByVal ascending As Boolean, ByVal computerPropertiesRequired As ComputerPropertiesRequired2, ByVal userState As Object)
        If (Me.OpenUnitGroupComputerMembersList2OperationCompleted Is Nothing) Then
            Me.OpenUnitGroupComputerMembersList2OperationCompleted = AddressOf Me.OnOpenUnitGroupComputerMembersList2OperationCompleted
        End If
        Me.InvokeAsync("OpenUnitGroupComputerMembersList2", New Object() {sessionId, unitGroupId, computerPropertyFilters, matchAll, sortProperty, ascending, computerPropertiesRequired}, Me.OpenUnitGroupComputerMembersList2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the raw results in OpenUnitGroupComputerMembersList2CompletedEventArgs, which exposes
    ''' the handle and total from the asynchronous open.
    ''' </summary>
    Private Sub OnOpenUnitGroupComputerMembersList2OperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenUnitGroupComputerMembersList2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenUnitGroupComputerMembersList2Completed(Me, New OpenUnitGroupComputerMembersList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches up to noOfComputers entries from the list identified by listHandle. The reply is an
    ''' array element named GetUnitGroupComputerMembersReturn, and each entry is a
    ''' computerPropertiesArray item.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroupComputerMembers2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfComputers As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitGroupComputerMembersReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("computerPropertiesArray", IsNullable:=false)> ComputerProperties2()
        ' OpenListHandle from OpenUnitGroupComputerMembersList2 is a nullable Long, so its value
        ' has to be taken out before it can be passed as listHandle here.
        Dim results() As Object = Me.Invoke("GetUnitGroupComputerMembers2", New Object() {sessionId, listHandle, noOfComputers})
        ' Because the return array is marked nullable, an empty or absent reply can come back as
        ' Nothing rather than as an empty array; callers should check for both.
        Return CType(results(0),ComputerProperties2())
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the member fetch. It is paired with EndGetUnitGroupComputerMembers2.
    ''' </summary>
    Public Function BeginGetUnitGroupComputerMembers2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfComputers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUnitGroupComputerMembers2", New Object() {sessionId, listHandle, noOfComputers}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the fetch and returns the same slot-0 array that the blocking form returns.
    ''' </summary>
    Public Function EndGetUnitGroupComputerMembers2(ByVal asyncResult As System.IAsyncResult) As ComputerProperties2()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),ComputerProperties2())
    End Function
    
    ''' <summary>
    ''' Overload without a user state; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub GetUnitGroupComputerMembers2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfComputers As Long)
        Me.GetUnitGroupComputerMembers2Async(sessionId, listHandle, noOfComputers, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate setup and InvokeAsync dispatch as the other Async methods, applied to the
    ''' member fetch.
    ''' </summary>
    Public Overloads Sub GetUnitGroupComputerMembers2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfComputers As Long, ByVal userState As Object)
        If (Me.GetUnitGroupComputerMembers2OperationCompleted Is Nothing) Then
            Me.GetUnitGroupComputerMembers2OperationCompleted = AddressOf Me.OnGetUnitGroupComputerMembers2OperationCompleted
        End If
        Me.InvokeAsync("GetUnitGroupComputerMembers2", New Object() {sessionId, listHandle, noOfComputers}, Me.GetUnitGroupComputerMembers2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitGroupComputerMembers2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUnitGroupComputerMembers2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUnitGroupComputerMembers2Completed(Me, New GetUnitGroupComputerMembers2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up OSIM target properties by MAC address. Even though the key is a single target, the
    ''' result is typed as an array of OSIMProperties under the element arrayOfOSIMTargetProperties.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSIMTarget(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetMACAddress As String) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfOSIMTargetProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false)> OSIMProperties()
        ' The address string is passed through exactly as given; no formatting or validation is
        ' done on this side before sending.
        Dim results() As Object = Me.Invoke("GetOSIMTarget", New Object() {sessionId, osimTargetMACAddress})
        Return CType(results(0),OSIMProperties())
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the address lookup. It is paired with EndGetOSIMTarget.
    ''' </summary>
    Public Function BeginGetOSIMTarget(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetOSIMTarget", New Object() {sessionId, osimTargetMACAddress}, callback, asyncState)
    End Function
    
    Public Function EndGetOSIMTarget(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),OSIMProperties())
    End Function
    
    ''' <summary>
    ''' Overload without a user state; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub GetOSIMTargetAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String)
        Me.GetOSIMTargetAsync(sessionId, osimTargetMACAddress, Nothing)
    End Sub
    
    Public Overloads Sub GetOSIMTargetAsync(ByVal sessionId As String, ByVal osimTargetMACAddress As String, ByVal userState As Object)
        If (Me.GetOSIMTargetOperationCompleted Is Nothing) Then
            Me.GetOSIMTargetOperationCompleted = AddressOf Me.OnGetOSIMTargetOperationCompleted
        End If
        Me.InvokeAsync("GetOSIMTarget", New Object() {sessionId, osimTargetMACAddress}, Me.GetOSIMTargetOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetOSIMTargetCompleted with typed arguments wrapping the lookup results.
    ''' </summary>
    Private Sub OnGetOSIMTargetOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOSIMTargetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOSIMTargetCompleted(Me, New GetOSIMTargetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up OSIM targets by label instead of by address. It uses the same reply shape as
    ''' GetOSIMTarget, so the same handling code can read either result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOSIMTargetByName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal osimTargetLabel As String) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfOSIMTargetProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("osimProperties", IsNullable:=false)> OSIMProperties()
        ' The arguments are only the session and the label, in that order; swapping them in the
        ' array would send the label as the session.
        Dim results() As Object = Me.Invoke("GetOSIMTargetByName", New Object() {sessionId, osimTargetLabel})
        Return CType(results(0),OSIMProperties())
    End Function
    
    Public Function BeginGetOSIMTargetByName(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetOSIMTargetByName", New Object() {sessionId, osimTargetLabel}, callback, asyncState)
    End Function
    
    Public Function EndGetOSIMTargetByName(ByVal asyncResult As System.IAsyncResult) As OSIMProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),OSIMProperties())
    End Function
    
    Public Overloads Sub GetOSIMTargetByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String)
        Me.GetOSIMTargetByNameAsync(sessionId, osimTargetLabel, Nothing)
    End Sub
    
    Public Overloads Sub GetOSIMTargetByNameAsync(ByVal sessionId As String, ByVal osimTargetLabel As String, ByVal userState As Object)
        If (Me.GetOSIMTargetByNameOperationCompleted Is Nothing) Then
            Me.GetOSIMTargetByNameOperationCompleted = AddressOf Me.OnGetOSIMTargetByNameOperationCompleted
        End If
        Me.InvokeAsync("GetOSIMTargetByName", New Object() {sessionId, osimTargetLabel}, Me.GetOSIMTargetByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOSIMTargetByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOSIMTargetByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOSIMTargetByNameCompleted(Me, New GetOSIMTargetByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Asks the service for the text matching an image flag value. The reply is a single nullable
    ''' string element named imageFlagDescription.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetImageFlagDescription(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal imageFlag As String) As <System.Xml.Serialization.XmlElementAttribute("imageFlagDescription", IsNullable:=true)> String
        ' A reply with a nil element gives Nothing in slot 0, and the CType to String then returns
        ' Nothing rather than failing.
        Dim results() As Object = Me.Invoke("GetImageFlagDescription", New Object() {sessionId, imageFlag})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the description lookup. It is paired with EndGetImageFlagDescription.
    ''' </summary>
    Public Function BeginGetImageFlagDescription(ByVal sessionId As String, ByVal imageFlag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetImageFlagDescription", New Object() {sessionId, imageFlag}, callback, asyncState)
    End Function
    
    Public Function EndGetImageFlagDescription(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetImageFlagDescriptionAsync(ByVal sessionId As String, ByVal imageFlag As String)
        Me.GetImageFlagDescriptionAsync(sessionId, imageFlag, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same cached completion delegate pattern as the other Async entry points, applied to the
    ''' description lookup.
    ''' </summary>
    Public Overloads Sub GetImageFlagDescriptionAsync(ByVal sessionId As String, ByVal imageFlag As String, ByVal userState As Object)
        If (Me.GetImageFlagDescriptionOperationCompleted Is Nothing) Then
            Me.GetImageFlagDescriptionOperationCompleted = AddressOf Me.OnGetImageFlagDescriptionOperationCompleted
        End If
        Me.InvokeAsync("GetImageFlagDescription", New Object() {sessionId, imageFlag}, Me.GetImageFlagDescriptionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetImageFlagDescriptionCompleted with typed arguments wrapping the description
    ''' result.
    ''' </summary>
    Private Sub OnGetImageFlagDescriptionOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetImageFlagDescriptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetImageFlagDescriptionCompleted(Me, New GetImageFlagDescriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Creates an asset script job from the given properties. It returns the job's uid string and
    ''' also sets, through ByRef, a numeric job id, a domain id and a presence flag for each.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateAssetScriptJob(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal assetScriptJobProperties As AssetScriptJobProperties, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef assetJobId As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef assetJobIdSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef domainId As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef domainIdSpecified As Boolean) As <System.Xml.Serialization.XmlElementAttribute("assetJobUid", IsNullable:=true)> String
        ' Only the session and the properties object are sent. The four ByRef values are outputs
        ' only, and whatever they hold before the call is overwritten.
        Dim results() As Object = Me.Invoke("CreateAssetScriptJob", New Object() {sessionId, assetScriptJobProperties})
        ' Slot 0 holds the return value, so the outputs start at slot 1. This shift is the only
        ' layout difference from the open-list call above.
        assetJobId = CType(results(1),System.Nullable(Of Long))
        assetJobIdSpecified = CType(results(2),Boolean)
        ' For example, a reply array of {"u", 42L, True, 7L, True} sets assetJobId to 42 and
        ' domainId to 7, and then returns "u" from slot 0.
        domainId = CType(results(3),System.Nullable(Of Long))
        domainIdSpecified = CType(results(4),Boolean)
        ' The uid is returned last, after all ByRef outputs have been set, so a caller sees every
        ' output even if it ignores the return value.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of job creation. The uid and ids come back only through
    ''' EndCreateAssetScriptJob.
    ''' </summary>
    Public Function BeginCreateAssetScriptJob(ByVal sessionId As String, ByVal assetScriptJobProperties As AssetScriptJobProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateAssetScriptJob", New Object() {sessionId, assetScriptJobProperties}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from BeginCreateAssetScriptJob. It unpacks the reply with the
    ''' same slot shift as the blocking form: return value in slot 0, outputs in slots 1 to 4.
    ''' </summary>
    Public Function EndCreateAssetScriptJob(ByVal asyncResult As System.IAsyncResult, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef assetJobId As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef assetJobIdSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef domainId As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef domainIdSpecified As Boolean) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        assetJobId = CType(results(1),System.Nullable(Of Long))
        assetJobIdSpecified = CType(results(2),Boolean)
        domainId = CType(results(3),System.Nullable(Of Long))
        domainIdSpecified = CType(results(4),Boolean)
        ' The return value is read after the outputs, matching the blocking method.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Overload without a user state; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub CreateAssetScriptJobAsync(ByVal sessionId As String, ByVal assetScriptJobProperties As AssetScriptJobProperties)
        Me.CreateAssetScriptJobAsync(sessionId, assetScriptJobProperties, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based job creation. The uid and both ids reach the caller through
    ''' CreateAssetScriptJobCompletedEventArgs, built from the raw results.
    ''' </summary>
    Public Overloads Sub CreateAssetScriptJobAsync(ByVal sessionId As String, ByVal assetScriptJobProperties As AssetScriptJobProperties, ByVal userState As Object)
        If (Me.CreateAssetScriptJobOperationCompleted Is Nothing) Then
            Me.CreateAssetScriptJobOperationCompleted = AddressOf Me.OnCreateAssetScriptJobOperationCompleted
        End If
        Me.InvokeAsync("CreateAssetScriptJob", New Object() {sessionId, assetScriptJobProperties}, Me.CreateAssetScriptJobOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for asynchronous job creation. It runs only after InvokeAsync has the
    ''' reply or an error.
    ''' </summary>
    Private Sub OnCreateAssetScriptJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateAssetScriptJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed over, so the typed arguments have to apply the
            ' same slot layout as EndCreateAssetScriptJob to read the uid and ids.
            RaiseEvent CreateAssetScriptJobCompleted(Me, New CreateAssetScriptJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
