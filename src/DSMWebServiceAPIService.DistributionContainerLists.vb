' Client-side SOAP proxy calls for distribution containers, their distribution domains and
' container orders, each offered as a blocking call, a Begin/End pair and an event-based Async
' overload pair with a private completion handler. Every variant passes the web method name and an
' argument array, whose order must match the parameters, to the inherited Invoke,
' BeginInvoke/EndInvoke or InvokeAsync. The list operations follow a handle protocol: Open returns
' a list handle and a total count, Get pages through that handle by index and count, and Close
' releases it. The Async overloads build their completion delegates on first use and keep them on
' the instance for reuse. Option Strict Off allows implicit narrowing conversions, so the explicit
' CType and CBool calls on the Object results are what set the types callers receive.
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
    ''' The empty first argument means no explicit SOAPAction is given. Wrapped document-literal
    ''' style places the parameters as child elements of one request element named after the method,
    ''' in the given namespace. Both string parameters are nullable, so a Nothing argument is sent
    ''' as an explicit nil element rather than being omitted.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String) As <System.Xml.Serialization.XmlElementAttribute("distributionContainerProperties", IsNullable:=true)> DistributionContainerProperties
        ' Invoke blocks until the response arrives. A SOAP fault from the server surfaces here as
        ' an exception, so no result is returned in that case. The array order (session, then
        ' container id) must match the parameter order in the method signature, because
        ' serialization is positional.
        Dim results() As Object = Me.Invoke("GetDistributionContainer", New Object() {sessionId, distributionContainerId})
        ' The response has a single return element, so it is at index 0. Because that element is
        ' nullable, a nil reply becomes Nothing, and callers must check for it before reading
        ' properties.
        Return CType(results(0),DistributionContainerProperties)
    End Function
    
    ''' <summary>
    ''' First half of the IAsyncResult pattern. The request starts and this returns at once;
    ''' callback runs when the reply arrives. The returned IAsyncResult must be passed to
    ''' EndGetDistributionContainer to obtain the result.
    ''' </summary>
    Public Function BeginGetDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDistributionContainer", New Object() {sessionId, distributionContainerId}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke waits if the call is still running and rethrows any failure from the request.
    ''' Because of that, exceptions appear here and not in BeginGetDistributionContainer.
    ''' </summary>
    Public Function EndGetDistributionContainer(ByVal asyncResult As System.IAsyncResult) As DistributionContainerProperties
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DistributionContainerProperties)
    End Function
    
    ''' <summary>
    ''' Convenience overload; it passes Nothing as userState, so completions from several such calls
    ''' cannot be told apart by their state.
    ''' </summary>
    Public Overloads Sub GetDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String)
        Me.GetDistributionContainerAsync(sessionId, distributionContainerId, Nothing)
    End Sub
    
    Public Overloads Sub GetDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal userState As Object)
        ' The completion delegate is created on the first Async call and stored on the instance.
        ' Later calls reuse the same delegate rather than allocating a new one each time.
        If (Me.GetDistributionContainerOperationCompleted Is Nothing) Then
            Me.GetDistributionContainerOperationCompleted = AddressOf Me.OnGetDistributionContainerOperationCompleted
        End If
        ' InvokeAsync returns immediately and later calls the stored delegate with an
        ' InvokeCompletedEventArgs. The userState is handed back unchanged in the completion event
        ' and is also the key the library's CancelAsync uses to cancel this particular call.
        Me.InvokeAsync("GetDistributionContainer", New Object() {sessionId, distributionContainerId}, Me.GetDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call finishes. It translates the library's generic completion
    ''' arguments into this operation's typed event.
    ''' </summary>
    Private Sub OnGetDistributionContainerOperationCompleted(ByVal arg As Object)
        ' When no handler is subscribed, the result is dropped and any error is never seen.
        ' Subscribe to GetDistributionContainerCompleted before starting the call.
        If (Not (Me.GetDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw results array, error, cancellation flag and user state are passed through
            ' unchanged. Interpreting the results is left to the typed event-args class.
            RaiseEvent GetDistributionContainerCompleted(Me, New GetDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a server-side list of distribution containers and returns the list handle and total
    ''' count through ByRef parameters. The two Specified flags carry XmlIgnore, so they are not
    ''' sent as elements. They show whether the reply actually contained the matching value, so
    ''' callers should test them before trusting openListHandle or totalNoOfDistributionContainers.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenDistributionContainerList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerPropertiesRequired As DistributionContainerPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef openListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDistributionContainers As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDistributionContainersSpecified As Boolean)
        ' Only the two inputs are sent. The ByRef outputs are filled from the response and are
        ' never included in the request.
        Dim results() As Object = Me.Invoke("OpenDistributionContainerList", New Object() {sessionId, distributionContainerPropertiesRequired})
        ' The results array holds the outputs in signature order: handle, handle-specified, total,
        ' total-specified. For a reply carrying handle 42 and total 130, the array is {42, True,
        ' 130, True}. Changing the indices here would swap a handle with a count.
        openListHandle = CType(results(0),System.Nullable(Of Long))
        ' CBool converts the boxed flag. When it is False, the matching value above should be
        ' treated as absent.
        openListHandleSpecified = CBool(results(1))
        totalNoOfDistributionContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfDistributionContainersSpecified = CBool(results(3))
    End Sub
    
    ''' <summary>
    ''' The ByRef outputs cannot be returned by BeginInvoke, so only the inputs appear here. The
    ''' outputs come back through EndOpenDistributionContainerList.
    ''' </summary>
    Public Function BeginOpenDistributionContainerList(ByVal sessionId As String, ByVal distributionContainerPropertiesRequired As DistributionContainerPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenDistributionContainerList", New Object() {sessionId, distributionContainerPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Sub EndOpenDistributionContainerList(ByVal asyncResult As System.IAsyncResult, ByRef openListHandle As System.Nullable(Of Long), ByRef openListHandleSpecified As Boolean, ByRef totalNoOfDistributionContainers As System.Nullable(Of Long), ByRef totalNoOfDistributionContainersSpecified As Boolean)
        ' Rethrows any request failure, then unpacks the four outputs in the same positional order
        ' as the synchronous version.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        openListHandle = CType(results(0),System.Nullable(Of Long))
        openListHandleSpecified = CBool(results(1))
        totalNoOfDistributionContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfDistributionContainersSpecified = CBool(results(3))
    End Sub
    
    Public Overloads Sub OpenDistributionContainerListAsync(ByVal sessionId As String, ByVal distributionContainerPropertiesRequired As DistributionContainerPropertiesRequired)
        Me.OpenDistributionContainerListAsync(sessionId, distributionContainerPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy-delegate and userState handling as GetDistributionContainerAsync. The completion
    ''' event carries the raw four-element results array instead of ByRef outputs.
    ''' </summary>
    Public Overloads Sub OpenDistributionContainerListAsync(ByVal sessionId As String, ByVal distributionContainerPropertiesRequired As DistributionContainerPropertiesRequired, ByVal userState As Object)
        If (Me.OpenDistributionContainerListOperationCompleted Is Nothing) Then
            Me.OpenDistributionContainerListOperationCompleted = AddressOf Me.OnOpenDistributionContainerListOperationCompleted
        End If
        Me.InvokeAsync("OpenDistributionContainerList", New Object() {sessionId, distributionContainerPropertiesRequired}, Me.OpenDistributionContainerListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenDistributionContainerListOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the opened list handle is lost, and the server-side list can then
        ' never be closed by this client.
        If (Not (Me.OpenDistributionContainerListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenDistributionContainerListCompleted(Me, New OpenDistributionContainerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads one page of the list opened by OpenDistributionContainerList: up to
    ''' noOfDistributionContainers entries starting at fromIndex. For a total of 130 read in pages
    ''' of 50, the caller makes three calls whose fromIndex values step by 50, with the last page
    ''' holding the remaining 30. Items are declared non-nullable, but the array itself is nullable,
    ''' so the result may be Nothing as well as empty.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDistributionContainers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDistributionContainers As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfDistributionContainerProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("distributionContainerProperties", IsNullable:=false)> DistributionContainerProperties()
        ' listHandle is a plain Long, whereas Open returns a Nullable(Of Long). Callers must
        ' unwrap that value, and unwrapping a handle that was not specified throws before any
        ' request is sent.
        Dim results() As Object = Me.Invoke("GetDistributionContainers", New Object() {sessionId, listHandle, fromIndex, noOfDistributionContainers})
        ' CType to the array type yields Nothing when the server sent a nil array. Guard loops
        ' over the result accordingly.
        Return CType(results(0),DistributionContainerProperties())
    End Function
    
    Public Function BeginGetDistributionContainers(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDistributionContainers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDistributionContainers", New Object() {sessionId, listHandle, fromIndex, noOfDistributionContainers}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Same positional unpacking as the synchronous call. Errors raised during the request are
    ''' rethrown here.
    ''' </summary>
    Public Function EndGetDistributionContainers(ByVal asyncResult As System.IAsyncResult) As DistributionContainerProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DistributionContainerProperties())
    End Function
    
    Public Overloads Sub GetDistributionContainersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDistributionContainers As Long)
        Me.GetDistributionContainersAsync(sessionId, listHandle, fromIndex, noOfDistributionContainers, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState lets a caller paging in parallel match each completion to the fromIndex it
    ''' requested.
    ''' </summary>
    Public Overloads Sub GetDistributionContainersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDistributionContainers As Long, ByVal userState As Object)
        If (Me.GetDistributionContainersOperationCompleted Is Nothing) Then
            Me.GetDistributionContainersOperationCompleted = AddressOf Me.OnGetDistributionContainersOperationCompleted
        End If
        Me.InvokeAsync("GetDistributionContainers", New Object() {sessionId, listHandle, fromIndex, noOfDistributionContainers}, Me.GetDistributionContainersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDistributionContainersOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the completed page is discarded.
        If (Not (Me.GetDistributionContainersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDistributionContainersCompleted(Me, New GetDistributionContainersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases the server-side list for listHandle. Pair each successful Open with one Close, for
    ''' example in a Finally block, after the last Get page has been read. The handle should not be
    ''' used again afterwards.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseDistributionContainerList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The result of Invoke is ignored because the operation returns nothing. A fault still
        ' throws from Invoke, so a failed close is not silent.
        Me.Invoke("CloseDistributionContainerList", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseDistributionContainerList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseDistributionContainerList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Still needed even though it returns nothing, because EndInvoke is where a failed close is
    ''' reported.
    ''' </summary>
    Public Sub EndCloseDistributionContainerList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseDistributionContainerListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseDistributionContainerListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy delegate setup as the other Async methods. Only the session and handle are sent.
    ''' </summary>
    Public Overloads Sub CloseDistributionContainerListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseDistributionContainerListOperationCompleted Is Nothing) Then
            Me.CloseDistributionContainerListOperationCompleted = AddressOf Me.OnCloseDistributionContainerListOperationCompleted
        End If
        Me.InvokeAsync("CloseDistributionContainerList", New Object() {sessionId, listHandle}, Me.CloseDistributionContainerListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseDistributionContainerListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseDistributionContainerListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Close has no result, so the plain AsyncCompletedEventArgs is used; subscribers see
            ' only the error, cancellation flag and user state.
            RaiseEvent CloseDistributionContainerListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Opens a list of the distribution domains for one container, identified by
    ''' distributionContainerId. distributionDomainPropertiesRequired is sent to the server with the
    ''' request. As with the container list, the outputs come back through ByRef parameters, and
    ''' each Specified flag shows whether its value was present in the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenDistributionContainerDistributionDomainList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionDomainPropertiesRequired As DistributionDomainPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDistributionDomains As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfDistributionDomainsSpecified As Boolean)
        ' Three inputs are sent in signature order. The container id sits between the session and
        ' the property selector, and moving it would misplace values in the request.
        Dim results() As Object = Me.Invoke("OpenDistributionContainerDistributionDomainList", New Object() {sessionId, distributionContainerId, distributionDomainPropertiesRequired})
        ' The outputs come back in the same positional layout as the container list: handle, flag,
        ' total, flag.
        openListHandle = CType(results(0),System.Nullable(Of Long))
        openListHandleSpecified = CBool(results(1))
        totalNoOfDistributionDomains = CType(results(2),System.Nullable(Of Long))
        totalNoOfDistributionDomainsSpecified = CBool(results(3))
    End Sub
    
    ''' <summary>
    ''' The outputs cannot be returned here. Use EndOpenDistributionContainerDistributionDomainList
    ''' to retrieve the handle and the total.
    ''' </summary>
    Public Function BeginOpenDistributionContainerDistributionDomainList(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal distributionDomainPropertiesRequired As DistributionDomainPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenDistributionContainerDistributionDomainList", New Object() {sessionId, distributionContainerId, distributionDomainPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Sub EndOpenDistributionContainerDistributionDomainList(ByVal asyncResult As System.IAsyncResult, ByRef openListHandle As System.Nullable(Of Long), ByRef openListHandleSpecified As Boolean, ByRef totalNoOfDistributionDomains As System.Nullable(Of Long), ByRef totalNoOfDistributionDomainsSpecified As Boolean)
        ' Rethrows request failures before unpacking. A failed open therefore leaves the ByRef
        ' outputs unassigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        openListHandle = CType(results(0),System.Nullable(Of Long))
        openListHandleSpecified = CBool(results(1))
        totalNoOfDistributionDomains = CType(results(2),System.Nullable(Of Long))
        totalNoOfDistributionDomainsSpecified = CBool(results(3))
    End Sub
    
    Public Overloads Sub OpenDistributionContainerDistributionDomainListAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal distributionDomainPropertiesRequired As DistributionDomainPropertiesRequired)
        Me.OpenDistributionContainerDistributionDomainListAsync(sessionId, distributionContainerId, distributionDomainPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same pattern as the other Async methods. The completion args carry the raw four-value
    ''' results array.
    ''' </summary>
    Public Overloads Sub OpenDistributionContainerDistributionDomainListAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal distributionDomainPropertiesRequired As DistributionDomainPropertiesRequired, ByVal userState As Object)
        If (Me.OpenDistributionContainerDistributionDomainListOperationCompleted Is Nothing) Then
            Me.OpenDistributionContainerDistributionDomainListOperationCompleted = AddressOf Me.OnOpenDistributionContainerDistributionDomainListOperationCompleted
        End If
        Me.InvokeAsync("OpenDistributionContainerDistributionDomainList", New Object() {sessionId, distributionContainerId, distributionDomainPropertiesRequired}, Me.OpenDistributionContainerDistributionDomainListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenDistributionContainerDistributionDomainListOperationCompleted(ByVal arg As Object)
        ' An unobserved completion loses the domain-list handle, so that list cannot later be
        ' closed.
        If (Not (Me.OpenDistributionContainerDistributionDomainListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenDistributionContainerDistributionDomainListCompleted(Me, New OpenDistributionContainerDistributionDomainListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Pages through a domain list opened by OpenDistributionContainerDistributionDomainList, using
    ''' the same fromIndex and count scheme as GetDistributionContainers. Pass the handle returned
    ''' by the domain open here. The result may be Nothing, and its items are declared non-nullable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDistributionContainerDistributionDomains(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDistributionDomains As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfDistributionDomainProperties", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("distributionDomainProperties", IsNullable:=false)> DistributionDomainProperties()
        ' The array order (session, handle, start, count) must match the signature, because the
        ' values are serialized by position.
        Dim results() As Object = Me.Invoke("GetDistributionContainerDistributionDomains", New Object() {sessionId, listHandle, fromIndex, noOfDistributionDomains})
        Return CType(results(0),DistributionDomainProperties())
    End Function
    
    Public Function BeginGetDistributionContainerDistributionDomains(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDistributionDomains As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDistributionContainerDistributionDomains", New Object() {sessionId, listHandle, fromIndex, noOfDistributionDomains}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the page or rethrows the failure of the asynchronous request.
    ''' </summary>
    Public Function EndGetDistributionContainerDistributionDomains(ByVal asyncResult As System.IAsyncResult) As DistributionDomainProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DistributionDomainProperties())
    End Function
    
    Public Overloads Sub GetDistributionContainerDistributionDomainsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDistributionDomains As Long)
        Me.GetDistributionContainerDistributionDomainsAsync(sessionId, listHandle, fromIndex, noOfDistributionDomains, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState distinguishes concurrent page requests in the completion event.
    ''' </summary>
    Public Overloads Sub GetDistributionContainerDistributionDomainsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal fromIndex As Long, ByVal noOfDistributionDomains As Long, ByVal userState As Object)
        If (Me.GetDistributionContainerDistributionDomainsOperationCompleted Is Nothing) Then
            Me.GetDistributionContainerDistributionDomainsOperationCompleted = AddressOf Me.OnGetDistributionContainerDistributionDomainsOperationCompleted
        End If
        Me.InvokeAsync("GetDistributionContainerDistributionDomains", New Object() {sessionId, listHandle, fromIndex, noOfDistributionDomains}, Me.GetDistributionContainerDistributionDomainsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDistributionContainerDistributionDomainsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDistributionContainerDistributionDomainsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDistributionContainerDistributionDomainsCompleted(Me, New GetDistributionContainerDistributionDomainsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Releases a domain list handle. Call it once per successful domain open, after the final page
    ''' has been read.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseDistributionContainerDistributionDomainList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' There is no return value to read. Server faults still surface as exceptions from Invoke.
        Me.Invoke("CloseDistributionContainerDistributionDomainList", New Object() {sessionId, listHandle})
    End Sub
    
    Public Function BeginCloseDistributionContainerDistributionDomainList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseDistributionContainerDistributionDomainList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Call this even though nothing is returned, so that a failed close is observed.
    ''' </summary>
    Public Sub EndCloseDistributionContainerDistributionDomainList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseDistributionContainerDistributionDomainListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseDistributionContainerDistributionDomainListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    ''' <summary>
    ''' Shares the lazy-delegate pattern. The completion event reports only the error, cancellation
    ''' and user state.
    ''' </summary>
    Public Overloads Sub CloseDistributionContainerDistributionDomainListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseDistributionContainerDistributionDomainListOperationCompleted Is Nothing) Then
            Me.CloseDistributionContainerDistributionDomainListOperationCompleted = AddressOf Me.OnCloseDistributionContainerDistributionDomainListOperationCompleted
        End If
        Me.InvokeAsync("CloseDistributionContainerDistributionDomainList", New Object() {sessionId, listHandle}, Me.CloseDistributionContainerDistributionDomainListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseDistributionContainerDistributionDomainListOperationCompleted(ByVal arg As Object)
        ' When no subscriber is attached, errors from the close are dropped.
        If (Not (Me.CloseDistributionContainerDistributionDomainListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CloseDistributionContainerDistributionDomainListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches one container order by id. distributionContainerOrderPropertiesRequired is sent to
    ''' the server along with the id. Both the id and the selector are nullable and go out as nil
    ''' elements when Nothing. The return element is nullable, so a nil reply becomes Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDistributionContainerOrder(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerOrderId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("distributionContainerOrderProperties", IsNullable:=true)> DistributionContainerOrderProperties
        ' The three inputs are serialized by position. Keep the array order aligned with the
        ' parameter list.
        Dim results() As Object = Me.Invoke("GetDistributionContainerOrder", New Object() {sessionId, distributionContainerOrderId, distributionContainerOrderPropertiesRequired})
        ' Index 0 holds the only return element. CType gives Nothing when the server replied with
        ' nil.
        Return CType(results(0),DistributionContainerOrderProperties)
    End Function
    
    Public Function BeginGetDistributionContainerOrder(ByVal sessionId As String, ByVal distributionContainerOrderId As String, ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Start of the Begin/End pair. The matching End call delivers the order or rethrows the
        ' request failure.
        Return Me.BeginInvoke("GetDistributionContainerOrder", New Object() {sessionId, distributionContainerOrderId, distributionContainerOrderPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Function EndGetDistributionContainerOrder(ByVal asyncResult As System.IAsyncResult) As DistributionContainerOrderProperties
        ' Waits for completion if needed and rethrows any error, then casts the single result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),DistributionContainerOrderProperties)
    End Function
    
    Public Overloads Sub GetDistributionContainerOrderAsync(ByVal sessionId As String, ByVal distributionContainerOrderId As String, ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired)
        Me.GetDistributionContainerOrderAsync(sessionId, distributionContainerOrderId, distributionContainerOrderPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is created on the first call and reused afterwards. userState is
    ''' returned with the completion notification.
    ''' </summary>
    Public Overloads Sub GetDistributionContainerOrderAsync(ByVal sessionId As String, ByVal distributionContainerOrderId As String, ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired, ByVal userState As Object)
        If (Me.GetDistributionContainerOrderOperationCompleted Is Nothing) Then
            Me.GetDistributionContainerOrderOperationCompleted = AddressOf Me.OnGetDistributionContainerOrderOperationCompleted
        End If
        ' The request starts here and the method returns immediately. The outcome arrives only
        ' through the stored completion delegate.
        Me.InvokeAsync("GetDistributionContainerOrder", New Object() {sessionId, distributionContainerOrderId, distributionContainerOrderPropertiesRequired}, Me.GetDistributionContainerOrderOperationCompleted, userState)
    End Sub
    
End Class
