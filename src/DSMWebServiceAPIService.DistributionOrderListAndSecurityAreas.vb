' Sends SOAP requests for distribution container job orders, paged order lists, the manager's
' clock, installed components, queries and security areas, and offers each operation in three
' calling styles. The synchronous method calls Invoke and casts the returned object array. The
' Begin/End pair splits that into two IAsyncResult halves. The Async overloads call InvokeAsync,
' and a private completion handler later raises a typed Completed event; each handler is held in a
' per-operation delegate field that is filled on first use and then reused. The order list is a
' sequence of calls: OpenDistributionContainerOrderList yields a handle and a total count,
' GetDistributionContainerOrders reads windows of the list through that handle, and
' CloseDistributionContainerOrders takes the same handle.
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
    ''' Runs when InvokeAsync finishes a GetDistributionContainerOrder call. It takes Object because
    ''' InvokeAsync calls it through a SendOrPostCallback delegate, which carries its argument
    ''' untyped.
    ''' </summary>
    Private Sub OnGetDistributionContainerOrderOperationCompleted(ByVal arg As Object)
        ' GetDistributionContainerOrderCompletedEvent is the hidden backing field Visual Basic
        ' creates for the event. It is Nothing while no handler is attached, and then the outcome
        ' is dropped without building event arguments.
        If (Not (Me.GetDistributionContainerOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged, so a handler
            ' must check Error and Cancelled before it trusts the result carried in Results.
            RaiseEvent GetDistributionContainerOrderCompleted(Me, New GetDistributionContainerOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The empty first argument sends an empty SOAPAction header. Wrapped literal style writes the
    ''' three parameters as child elements of a request element named after the operation, in the
    ''' urn namespace given. A Nothing fetchItemJobOrders array goes out as a nil element, but
    ''' Nothing entries inside it are not written, because its items are not nullable. The reply
    ''' array is read from fetchItemJobOrderIds, with one stringElements child per identifier.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function AddFetchItemJobOrdersToDistributionContainer(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlArrayItemAttribute("fetchItemJobOrders", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal fetchItemJobOrders() As FetchItemJobOrderProperties) As <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"),  _
        System.Xml.Serialization.XmlArrayAttribute("fetchItemJobOrderIds", IsNullable:=true)> String()
        ' Invoke uses the operation name to find the SOAP settings declared by the attributes
        ' above, so the string must match this method's name. It serializes the array in parameter
        ' order, posts the request and blocks until the reply is parsed; a SOAP fault surfaces
        ' here as a SoapException.
        Dim results() As Object = Me.Invoke("AddFetchItemJobOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, fetchItemJobOrders})
        ' Slot 0 holds the deserialized return value. Option Strict Off lets CType narrow the
        ' Object at run time, and a nil reply element arrives as Nothing rather than as an empty
        ' array.
        Return CType(results(0),String())
    End Function
    
    ''' <summary>
    ''' Sends the same request without blocking. The callback, if given, runs when the reply
    ''' arrives, and asyncState comes back in the AsyncState of the returned IAsyncResult.
    ''' </summary>
    Public Function BeginAddFetchItemJobOrdersToDistributionContainer(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal fetchItemJobOrders() As FetchItemJobOrderProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("AddFetchItemJobOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, fetchItemJobOrders}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Needs the IAsyncResult from BeginAddFetchItemJobOrdersToDistributionContainer. EndInvoke
    ''' waits if the call is still running and rethrows any failure, so faults from the Begin half
    ''' appear here.
    ''' </summary>
    Public Function EndAddFetchItemJobOrdersToDistributionContainer(ByVal asyncResult As System.IAsyncResult) As String()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String())
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing user state, so the Completed handler sees Nothing in UserState and
    ''' this call cannot be told apart from others by its state.
    ''' </summary>
    Public Overloads Sub AddFetchItemJobOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal fetchItemJobOrders() As FetchItemJobOrderProperties)
        Me.AddFetchItemJobOrdersToDistributionContainerAsync(sessionId, distributionContainerId, fetchItemJobOrders, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState comes back in the completed event's UserState and is also the value CancelAsync
    ''' takes to cancel this call.
    ''' </summary>
    Public Overloads Sub AddFetchItemJobOrdersToDistributionContainerAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal fetchItemJobOrders() As FetchItemJobOrderProperties, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and kept in the field, so later
        ' calls reuse one SendOrPostCallback instead of allocating a new one each time.
        If (Me.AddFetchItemJobOrdersToDistributionContainerOperationCompleted Is Nothing) Then
            Me.AddFetchItemJobOrdersToDistributionContainerOperationCompleted = AddressOf Me.OnAddFetchItemJobOrdersToDistributionContainerOperationCompleted
        End If
        ' InvokeAsync returns at once. When the exchange ends (success, fault or cancellation), it
        ' posts the cached delegate through the synchronization context captured at this call, so
        ' in a UI program the Completed event fires on the starting thread.
        Me.InvokeAsync("AddFetchItemJobOrdersToDistributionContainer", New Object() {sessionId, distributionContainerId, fetchItemJobOrders}, Me.AddFetchItemJobOrdersToDistributionContainerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the raw completion into the typed
    ''' AddFetchItemJobOrdersToDistributionContainerCompleted event. It does nothing when no handler
    ''' is subscribed.
    ''' </summary>
    Private Sub OnAddFetchItemJobOrdersToDistributionContainerOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddFetchItemJobOrdersToDistributionContainerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddFetchItemJobOrdersToDistributionContainerCompleted(Me, New AddFetchItemJobOrdersToDistributionContainerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends three inputs and returns four outputs through ByRef parameters. The two Specified
    ''' flags are marked XmlIgnore, so they never appear as elements of their own. Instead the
    ''' serializer sets them to show whether the matching handle or count element was present in the
    ''' reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub OpenDistributionContainerOrderList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef openListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNumberOfDistributionContainerOrder As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
            System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNumberOfDistributionContainerOrderSpecified As Boolean)
        ' Only the three inputs go into the request array; the ByRef outputs are written after the
        ' reply comes back.
        Dim results() As Object = Me.Invoke("OpenDistributionContainerOrderList", New Object() {sessionId, distributionContainerId, distributionContainerOrderPropertiesRequired})
        ' Result slots follow the order of the ByRef parameters: handle, its flag, count, its
        ' flag. A nil or missing handle leaves Nothing here. GetDistributionContainerOrders and
        ' CloseDistributionContainerOrders take a plain Long, so passing openListHandle.Value
        ' while HasValue is False throws InvalidOperationException.
        openListHandle = CType(results(0),System.Nullable(Of Long))
        openListHandleSpecified = CType(results(1),Boolean)
        ' The count gives the size of the list opened under this handle, which a caller can use to
        ' plan how many GetDistributionContainerOrders windows to request.
        totalNumberOfDistributionContainerOrder = CType(results(2),System.Nullable(Of Long))
        totalNumberOfDistributionContainerOrderSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' Only the inputs are sent here; the handle and count become available only through
    ''' EndOpenDistributionContainerOrderList.
    ''' </summary>
    Public Function BeginOpenDistributionContainerOrderList(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("OpenDistributionContainerOrderList", New Object() {sessionId, distributionContainerId, distributionContainerOrderPropertiesRequired}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Hands back the same four outputs through ByRef parameters as the synchronous form, unpacked
    ''' from EndInvoke's array in the same slot order.
    ''' </summary>
    Public Sub EndOpenDistributionContainerOrderList(ByVal asyncResult As System.IAsyncResult, ByRef openListHandle As System.Nullable(Of Long), ByRef openListHandleSpecified As Boolean, ByRef totalNumberOfDistributionContainerOrder As System.Nullable(Of Long), ByRef totalNumberOfDistributionContainerOrderSpecified As Boolean)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        openListHandle = CType(results(0),System.Nullable(Of Long))
        openListHandleSpecified = CType(results(1),Boolean)
        totalNumberOfDistributionContainerOrder = CType(results(2),System.Nullable(Of Long))
        totalNumberOfDistributionContainerOrderSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Overloads Sub OpenDistributionContainerOrderListAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired)
        Me.OpenDistributionContainerOrderListAsync(sessionId, distributionContainerId, distributionContainerOrderPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' In the event-based form the four outputs reach the handler only inside the Results array
    ''' carried by OpenDistributionContainerOrderListCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub OpenDistributionContainerOrderListAsync(ByVal sessionId As String, ByVal distributionContainerId As String, ByVal distributionContainerOrderPropertiesRequired As DistributionContainerOrderPropertiesRequired, ByVal userState As Object)
        If (Me.OpenDistributionContainerOrderListOperationCompleted Is Nothing) Then
            Me.OpenDistributionContainerOrderListOperationCompleted = AddressOf Me.OnOpenDistributionContainerOrderListOperationCompleted
        End If
        ' The completion delegate is cached on first use, as for the other operations, and
        ' userState is echoed to the Completed event.
        Me.InvokeAsync("OpenDistributionContainerOrderList", New Object() {sessionId, distributionContainerId, distributionContainerOrderPropertiesRequired}, Me.OpenDistributionContainerOrderListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenDistributionContainerOrderListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenDistributionContainerOrderListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenDistributionContainerOrderListCompleted(Me, New OpenDistributionContainerOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The handle, fromIndex and count are plain Long values, so each is always written as an
    ''' element, and the handle must be one produced by OpenDistributionContainerOrderList.
    ''' fromIndex and numberOfDistributionContainerOrders choose a window of the open list; for
    ''' example, a total of 250 read in windows of 100 takes three calls with starts 100 apart, the
    ''' last returning the remaining 50.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetDistributionContainerOrders(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal openListHandle As Long, ByVal fromIndex As Long, ByVal numberOfDistributionContainerOrders As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("distributionContainerOrders", IsNullable:=false),  _
        System.Xml.Serialization.XmlArrayAttribute("distributionContainerOrders", IsNullable:=true)> DistributionContainerOrderProperties()
        Dim results() As Object = Me.Invoke("GetDistributionContainerOrders", New Object() {sessionId, openListHandle, fromIndex, numberOfDistributionContainerOrders})
        ' Each distributionContainerOrders item becomes one DistributionContainerOrderProperties.
        ' A nil list element yields Nothing rather than an empty array, so callers must test for
        ' Nothing before looping.
        Return CType(results(0),DistributionContainerOrderProperties())
    End Function
    
    Public Function BeginGetDistributionContainerOrders(ByVal sessionId As String, ByVal openListHandle As Long, ByVal fromIndex As Long, ByVal numberOfDistributionContainerOrders As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Long arguments are boxed into the request array; results come only from
        ' EndGetDistributionContainerOrders.
        Return Me.BeginInvoke("GetDistributionContainerOrders", New Object() {sessionId, openListHandle, fromIndex, numberOfDistributionContainerOrders}, callback, asyncState)
    End Function
    
    Public Function EndGetDistributionContainerOrders(ByVal asyncResult As System.IAsyncResult) As DistributionContainerOrderProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same slot and cast as the synchronous form, so a nil list also arrives here as Nothing.
        Return CType(results(0),DistributionContainerOrderProperties())
    End Function
    
    Public Overloads Sub GetDistributionContainerOrdersAsync(ByVal sessionId As String, ByVal openListHandle As Long, ByVal fromIndex As Long, ByVal numberOfDistributionContainerOrders As Long)
        Me.GetDistributionContainerOrdersAsync(sessionId, openListHandle, fromIndex, numberOfDistributionContainerOrders, Nothing)
    End Sub
    
    Public Overloads Sub GetDistributionContainerOrdersAsync(ByVal sessionId As String, ByVal openListHandle As Long, ByVal fromIndex As Long, ByVal numberOfDistributionContainerOrders As Long, ByVal userState As Object)
        If (Me.GetDistributionContainerOrdersOperationCompleted Is Nothing) Then
            Me.GetDistributionContainerOrdersOperationCompleted = AddressOf Me.OnGetDistributionContainerOrdersOperationCompleted
        End If
        ' userState is echoed in the Completed event, which lets a caller tell apart several
        ' window requests on the same handle that are in flight together.
        Me.InvokeAsync("GetDistributionContainerOrders", New Object() {sessionId, openListHandle, fromIndex, numberOfDistributionContainerOrders}, Me.GetDistributionContainerOrdersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDistributionContainerOrdersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDistributionContainerOrdersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDistributionContainerOrdersCompleted(Me, New GetDistributionContainerOrdersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same handle that OpenDistributionContainerOrderList produced and
    ''' GetDistributionContainerOrders read from, and returns no value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub CloseDistributionContainerOrders(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal openListHandle As Long)
        ' The array returned by Invoke is discarded because the reply carries no values; a fault
        ' is still raised as an exception.
        Me.Invoke("CloseDistributionContainerOrders", New Object() {sessionId, openListHandle})
    End Sub
    
    Public Function BeginCloseDistributionContainerOrders(ByVal sessionId As String, ByVal openListHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseDistributionContainerOrders", New Object() {sessionId, openListHandle}, callback, asyncState)
    End Function
    
    Public Sub EndCloseDistributionContainerOrders(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke is still called to finish the exchange and surface any fault, even though
        ' nothing is returned.
        Me.EndInvoke(asyncResult)
    End Sub
    
    Public Overloads Sub CloseDistributionContainerOrdersAsync(ByVal sessionId As String, ByVal openListHandle As Long)
        Me.CloseDistributionContainerOrdersAsync(sessionId, openListHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseDistributionContainerOrdersAsync(ByVal sessionId As String, ByVal openListHandle As Long, ByVal userState As Object)
        If (Me.CloseDistributionContainerOrdersOperationCompleted Is Nothing) Then
            Me.CloseDistributionContainerOrdersOperationCompleted = AddressOf Me.OnCloseDistributionContainerOrdersOperationCompleted
        End If
        Me.InvokeAsync("CloseDistributionContainerOrders", New Object() {sessionId, openListHandle}, Me.CloseDistributionContainerOrdersOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseDistributionContainerOrdersOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseDistributionContainerOrdersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs is used because the operation has no result, so
            ' invokeArgs.Results is not passed on.
            RaiseEvent CloseDistributionContainerOrdersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads the manager's date and time from the managerDateTime element, which may be nil because
    ''' it is declared nullable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetManagerDateTime(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("managerDateTime", IsNullable:=true)> System.Nullable(Of Date)
        ' The single result slot holds the value of the managerDateTime element, unboxed here
        ' as a nullable Date; a nil element gives Nothing.
        Dim results() As Object = Me.Invoke("GetManagerDateTime", New Object() {sessionId})
        ' DirectCast only unboxes a boxed Date or Nothing, unlike the CType conversions used
        ' elsewhere, so a slot holding any other type raises InvalidCastException.
        Return DirectCast(results(0),System.Nullable(Of Date))
    End Function
    
    Public Function BeginGetManagerDateTime(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetManagerDateTime", New Object() {sessionId}, callback, asyncState)
    End Function
    
    Public Function EndGetManagerDateTime(ByVal asyncResult As System.IAsyncResult) As System.Nullable(Of Date)
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The End half unboxes the same way, so a nil managerDateTime arrives as a Nullable(Of
        ' Date) with HasValue False.
        Return DirectCast(results(0),System.Nullable(Of Date))
    End Function
    
    Public Overloads Sub GetManagerDateTimeAsync(ByVal sessionId As String)
        Me.GetManagerDateTimeAsync(sessionId, Nothing)
    End Sub
    
    Public Overloads Sub GetManagerDateTimeAsync(ByVal sessionId As String, ByVal userState As Object)
        If (Me.GetManagerDateTimeOperationCompleted Is Nothing) Then
            Me.GetManagerDateTimeOperationCompleted = AddressOf Me.OnGetManagerDateTimeOperationCompleted
        End If
        Me.InvokeAsync("GetManagerDateTime", New Object() {sessionId}, Me.GetManagerDateTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManagerDateTimeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManagerDateTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetManagerDateTimeCompleted(Me, New GetManagerDateTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation is invoked as GetInstalledComponents2, but ResponseElementName makes the proxy
    ''' expect a reply wrapper named GetInstalledComponentsResponse2 instead of the default
    ''' GetInstalledComponents2Response. The value is read from GetInstalledComponentsReturn. If
    ''' either name differs from the reply, the result is not deserialized.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetInstalledComponentsResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetInstalledComponents2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("GetInstalledComponentsReturn", IsNullable:=true)> Components2
        Dim results() As Object = Me.Invoke("GetInstalledComponents2", New Object() {sessionId})
        ' Slot 0 is the Components2 object built from GetInstalledComponentsReturn, or Nothing
        ' when that element is nil.
        Return CType(results(0),Components2)
    End Function
    
    Public Function BeginGetInstalledComponents2(ByVal sessionId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetInstalledComponents2", New Object() {sessionId}, callback, asyncState)
    End Function
    
    Public Function EndGetInstalledComponents2(ByVal asyncResult As System.IAsyncResult) As Components2
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),Components2)
    End Function
    
    Public Overloads Sub GetInstalledComponents2Async(ByVal sessionId As String)
        Me.GetInstalledComponents2Async(sessionId, Nothing)
    End Sub
    
    Public Overloads Sub GetInstalledComponents2Async(ByVal sessionId As String, ByVal userState As Object)
        If (Me.GetInstalledComponents2OperationCompleted Is Nothing) Then
            Me.GetInstalledComponents2OperationCompleted = AddressOf Me.OnGetInstalledComponents2OperationCompleted
        End If
        Me.InvokeAsync("GetInstalledComponents2", New Object() {sessionId}, Me.GetInstalledComponents2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetInstalledComponents2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetInstalledComponents2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetInstalledComponents2Completed(Me, New GetInstalledComponents2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request goes out as a CreateQuery2 element with sessionId and createQueryProperties2
    ''' children. The reply wrapper is expected as CreateQueryResponse2, and the string result is
    ''' taken from CreateQueryReturn.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CreateQueryResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function CreateQuery2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createQueryProperties2 As CreateQueryProperties2) As <System.Xml.Serialization.XmlElementAttribute("CreateQueryReturn", IsNullable:=true)> String
        Dim results() As Object = Me.Invoke("CreateQuery2", New Object() {sessionId, createQueryProperties2})
        ' A nil CreateQueryReturn comes back as Nothing, so callers cannot assume a non-empty
        ' string.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateQuery2(ByVal sessionId As String, ByVal createQueryProperties2 As CreateQueryProperties2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateQuery2", New Object() {sessionId, createQueryProperties2}, callback, asyncState)
    End Function
    
    Public Function EndCreateQuery2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateQuery2Async(ByVal sessionId As String, ByVal createQueryProperties2 As CreateQueryProperties2)
        Me.CreateQuery2Async(sessionId, createQueryProperties2, Nothing)
    End Sub
    
    Public Overloads Sub CreateQuery2Async(ByVal sessionId As String, ByVal createQueryProperties2 As CreateQueryProperties2, ByVal userState As Object)
        If (Me.CreateQuery2OperationCompleted Is Nothing) Then
            Me.CreateQuery2OperationCompleted = AddressOf Me.OnCreateQuery2OperationCompleted
        End If
        Me.InvokeAsync("CreateQuery2", New Object() {sessionId, createQueryProperties2}, Me.CreateQuery2OperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateQuery2OperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateQuery2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateQuery2Completed(Me, New CreateQuery2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The new area's identifier is read from the securityAreaUUID element. A nil element yields
    ''' Nothing, and a fault is raised as an exception rather than returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function CreateSecurityArea(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createSecurityAreaProperties As CreateSecurityAreaProperties) As <System.Xml.Serialization.XmlElementAttribute("securityAreaUUID", IsNullable:=true)> String
        Dim results() As Object = Me.Invoke("CreateSecurityArea", New Object() {sessionId, createSecurityAreaProperties})
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateSecurityArea(ByVal sessionId As String, ByVal createSecurityAreaProperties As CreateSecurityAreaProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateSecurityArea", New Object() {sessionId, createSecurityAreaProperties}, callback, asyncState)
    End Function
    
    Public Function EndCreateSecurityArea(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CreateSecurityAreaAsync(ByVal sessionId As String, ByVal createSecurityAreaProperties As CreateSecurityAreaProperties)
        Me.CreateSecurityAreaAsync(sessionId, createSecurityAreaProperties, Nothing)
    End Sub
    
    Public Overloads Sub CreateSecurityAreaAsync(ByVal sessionId As String, ByVal createSecurityAreaProperties As CreateSecurityAreaProperties, ByVal userState As Object)
        If (Me.CreateSecurityAreaOperationCompleted Is Nothing) Then
            Me.CreateSecurityAreaOperationCompleted = AddressOf Me.OnCreateSecurityAreaOperationCompleted
        End If
        Me.InvokeAsync("CreateSecurityArea", New Object() {sessionId, createSecurityAreaProperties}, Me.CreateSecurityAreaOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateSecurityAreaOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateSecurityAreaCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateSecurityAreaCompleted(Me, New CreateSecurityAreaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' areaIds is sent as one element with a stringElements child per identifier. Nothing is sent
    ''' as a nil element and an empty array as an element with no children, so those two inputs
    ''' reach the server differently.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Sub DeleteSecurityAreas(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> ByVal areaIds() As String)
        ' The reply carries no values, so the array from Invoke is ignored; failure shows only as
        ' an exception.
        Me.Invoke("DeleteSecurityAreas", New Object() {sessionId, areaIds})
    End Sub
    
    Public Function BeginDeleteSecurityAreas(ByVal sessionId As String, ByVal areaIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteSecurityAreas", New Object() {sessionId, areaIds}, callback, asyncState)
    End Function
    
    Public Sub EndDeleteSecurityAreas(ByVal asyncResult As System.IAsyncResult)
        ' Called only to complete the exchange and rethrow any fault from the Begin half.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSecurityAreasAsync(ByVal sessionId As String, ByVal areaIds() As String)
        Me.DeleteSecurityAreasAsync(sessionId, areaIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSecurityAreasAsync(ByVal sessionId As String, ByVal areaIds() As String, ByVal userState As Object)
        ' Same lazy caching of the completion delegate as the other operations, so one delegate
        ' serves every asynchronous delete.
        If (Me.DeleteSecurityAreasOperationCompleted Is Nothing) Then
            Me.DeleteSecurityAreasOperationCompleted = AddressOf Me.OnDeleteSecurityAreasOperationCompleted
        End If
        Me.InvokeAsync("DeleteSecurityAreas", New Object() {sessionId, areaIds}, Me.DeleteSecurityAreasOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSecurityAreasOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteSecurityAreasCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like CloseDistributionContainerOrders, the delete raises plain
            ' AsyncCompletedEventArgs because there is no result, so a handler learns the outcome
            ' only from Error and Cancelled.
            RaiseEvent DeleteSecurityAreasCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
