' Client-side SOAP proxy methods for a remote service that reads a unit's group and
' inventory-component lists and manages stored queries. Every operation is offered in three forms:
' a blocking call through Invoke, a Begin/End pair over IAsyncResult, and an event-based Async
' call that reports through a Completed event. The list operations follow an open/fetch/close
' pattern. The Open call returns a nullable Long handle plus a total count, the Get call takes a
' plain Long handle and a batch size, and the Close call takes the handle again. The only state
' shared between calls is the inherited connection settings and one lazily created completion
' delegate per Async operation, which the Async overloads reuse on every later call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitUnitGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, ByVal unitType As UnitType, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUnitGroupsSpecified As Boolean)
        ' unitType is an enum, a value type, so it is always sent. Only the first four
        ' parameters go into the request; the ByRef ones are outputs.
        Dim results() As Object = Me.Invoke("OpenUnitUnitGroupList", New Object() {sessionId, unitId, unitType, unitGroupPropertiesRequired})
        ' Reply order is handle, flag, total, flag.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The flag says whether the reply carried a handle at all. GetUnitUnitGroups and
        ' CloseUnitUnitGroupList take a plain Long, so check this flag or OpenListHandle.HasValue
        ' before reading .Value.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total comes back the same way as the handle. For example, a reply with a total of
        ' 120 sets totalNoOfUnitGroups to 120 and totalNoOfUnitGroupsSpecified to True. When the
        ' element is absent, the total is Nothing and the flag is False.
        totalNoOfUnitGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitUnitGroupList(ByVal sessionId As String, ByVal unitId As String, ByVal unitType As UnitType, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request array is the same four values the synchronous call sends. The handle and
        ' total are not returned here; they only come back when the IAsyncResult is passed to
        ' EndOpenUnitUnitGroupList.
        Return Me.BeginInvoke("OpenUnitUnitGroupList", New Object() {sessionId, unitId, unitType, unitGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenUnitUnitGroupList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUnitGroups As System.Nullable(Of Long), ByRef totalNoOfUnitGroupsSpecified As Boolean)
        ' EndInvoke waits for the call started by the matching Begin call and rethrows any fault
        ' or transport error here, not in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The index mapping must stay identical to OpenUnitUnitGroupList, because both read the
        ' same reply shape.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' This overload passes Nothing as userState, so the Completed event for this call carries a
    ''' UserState of Nothing.
    ''' </summary>
    Public Overloads Sub OpenUnitUnitGroupListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitType As UnitType, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired)
        Me.OpenUnitUnitGroupListAsync(sessionId, unitId, unitType, unitGroupPropertiesRequired, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState travels with the request and comes back unchanged in the event args, which is
    ''' how a caller matches a completion to the call that started it.
    ''' </summary>
    Public Overloads Sub OpenUnitUnitGroupListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitType As UnitType, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired, ByVal userState As Object)
        ' The delegate is created only on the first Async call. Every later call reuses that same
        ' instance from the field.
        If (Me.OpenUnitUnitGroupListOperationCompleted Is Nothing) Then
            Me.OpenUnitUnitGroupListOperationCompleted = AddressOf Me.OnOpenUnitUnitGroupListOperationCompleted
        End If
        ' InvokeAsync returns at once. When the call finishes, the framework calls the stored
        ' delegate with an InvokeCompletedEventArgs holding results, error, cancellation and
        ' userState.
        Me.InvokeAsync("OpenUnitUnitGroupList", New Object() {sessionId, unitId, unitType, unitGroupPropertiesRequired}, Me.OpenUnitUnitGroupListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The event is raised only when at least one handler is attached. With none, the result and
    ''' any error of the call are dropped without notice.
    ''' </summary>
    Private Sub OnOpenUnitUnitGroupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenUnitUnitGroupListCompletedEvent) Is Nothing) Then
            ' The cast holds because the argument InvokeAsync hands its completion callback is an
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failure is not thrown here; it reaches handlers through the Error property of the
            ' event args, together with the raw Results array.
            RaiseEvent OpenUnitUnitGroupListCompleted(Me, New OpenUnitUnitGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches the next batch from an open list. For example, with noOfUnitGroups = 25 the request
    ''' is {sessionId, listHandle, 25} and the reply's single element is the array of group
    ''' properties.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitUnitGroups(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitGroups As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("unitGroupPropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("GetUnitUnitGroupsReturn", IsNullable:=true)> UnitGroupProperties()
        ' listHandle and noOfUnitGroups are Long value types without a nullable attribute, so they
        ' are always serialized, even when left at 0.
        Dim results() As Object = Me.Invoke("GetUnitUnitGroups", New Object() {sessionId, listHandle, noOfUnitGroups})
        ' The return array is marked nullable, so a nil reply arrives as Nothing rather than an
        ' empty array; test for Nothing before iterating.
        Return CType(results(0),UnitGroupProperties())
    End Function
    
    ''' <summary>
    ''' The argument array matches GetUnitUnitGroups exactly, so EndGetUnitUnitGroups can read the
    ''' reply the same way.
    ''' </summary>
    Public Function BeginGetUnitUnitGroups(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUnitUnitGroups", New Object() {sessionId, listHandle, noOfUnitGroups}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Call this once per IAsyncResult from BeginGetUnitUnitGroups; it blocks until the reply
    ''' arrives and rethrows any fault.
    ''' </summary>
    Public Function EndGetUnitUnitGroups(ByVal asyncResult As System.IAsyncResult) As UnitGroupProperties()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UnitGroupProperties())
    End Function
    
    ''' <summary>
    ''' This overload forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub GetUnitUnitGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitGroups As Long)
        Me.GetUnitUnitGroupsAsync(sessionId, listHandle, noOfUnitGroups, Nothing)
    End Sub
    
    Public Overloads Sub GetUnitUnitGroupsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitGroups As Long, ByVal userState As Object)
        ' The delegate is built on first use and reused for every later GetUnitUnitGroupsAsync
        ' call.
        If (Me.GetUnitUnitGroupsOperationCompleted Is Nothing) Then
            Me.GetUnitUnitGroupsOperationCompleted = AddressOf Me.OnGetUnitUnitGroupsOperationCompleted
        End If
        ' The results array passed to the completion callback holds the group array at index 0, as
        ' in the synchronous form.
        Me.InvokeAsync("GetUnitUnitGroups", New Object() {sessionId, listHandle, noOfUnitGroups}, Me.GetUnitUnitGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitUnitGroupsOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the fetched batch is discarded.
        If (Not (Me.GetUnitUnitGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the raw Results array and any error inside
            ' GetUnitUnitGroupsCompletedEventArgs; no exception is thrown on this path.
            RaiseEvent GetUnitUnitGroupsCompleted(Me, New GetUnitUnitGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the session and handle and returns nothing. Success is signalled only by Invoke
    ''' returning without an exception.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitUnitGroupList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The return value of Invoke is ignored because the operation has no outputs.
        Me.Invoke("CloseUnitUnitGroupList", New Object() {sessionId, listHandle})
    End Sub
    
    ''' <summary>
    ''' Only two values go into the request, matching CloseUnitUnitGroupList.
    ''' </summary>
    Public Function BeginCloseUnitUnitGroupList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CloseUnitUnitGroupList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' There is no result to read; calling this still matters because it rethrows a fault from the
    ''' call.
    ''' </summary>
    Public Sub EndCloseUnitUnitGroupList(ByVal asyncResult As System.IAsyncResult)
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' This overload forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub CloseUnitUnitGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseUnitUnitGroupListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    Public Overloads Sub CloseUnitUnitGroupListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' The delegate is created once and reused for every later CloseUnitUnitGroupListAsync
        ' call.
        If (Me.CloseUnitUnitGroupListOperationCompleted Is Nothing) Then
            Me.CloseUnitUnitGroupListOperationCompleted = AddressOf Me.OnCloseUnitUnitGroupListOperationCompleted
        End If
        ' The completion delegate receives an empty result set, since the operation returns
        ' nothing.
        Me.InvokeAsync("CloseUnitUnitGroupList", New Object() {sessionId, listHandle}, Me.CloseUnitUnitGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseUnitUnitGroupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseUnitUnitGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs is enough here because there are no results to pass
            ' on, only error, cancellation and userState.
            RaiseEvent CloseUnitUnitGroupListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the session and a CreateQueryProperties object and returns the single String element
    ''' of the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateQuery(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal createQueryProperties As CreateQueryProperties) As <System.Xml.Serialization.XmlElementAttribute("CreateQueryReturn", IsNullable:=true)> String
        ' createQueryProperties is nullable in the request, so passing Nothing sends a nil element
        ' rather than omitting it.
        Dim results() As Object = Me.Invoke("CreateQuery", New Object() {sessionId, createQueryProperties})
        ' The return element is nullable, so the result can be Nothing as well as a string.
        Return CType(results(0),String)
    End Function
    
    Public Function BeginCreateQuery(ByVal sessionId As String, ByVal createQueryProperties As CreateQueryProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same two-element request as CreateQuery, so EndCreateQuery reads index 0 the
        ' same way.
        Return Me.BeginInvoke("CreateQuery", New Object() {sessionId, createQueryProperties}, callback, asyncState)
    End Function
    
    Public Function EndCreateQuery(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the reply arrives and rethrows any fault from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This overload forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub CreateQueryAsync(ByVal sessionId As String, ByVal createQueryProperties As CreateQueryProperties)
        Me.CreateQueryAsync(sessionId, createQueryProperties, Nothing)
    End Sub
    
    Public Overloads Sub CreateQueryAsync(ByVal sessionId As String, ByVal createQueryProperties As CreateQueryProperties, ByVal userState As Object)
        ' The delegate is created on first use and then reused.
        If (Me.CreateQueryOperationCompleted Is Nothing) Then
            Me.CreateQueryOperationCompleted = AddressOf Me.OnCreateQueryOperationCompleted
        End If
        Me.InvokeAsync("CreateQuery", New Object() {sessionId, createQueryProperties}, Me.CreateQueryOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateQueryOperationCompleted(ByVal arg As Object)
        ' Without a handler, the String result of the call is lost.
        If (Not (Me.CreateQueryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is handed unchanged to CreateQueryCompletedEventArgs.
            RaiseEvent CreateQueryCompleted(Me, New CreateQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Each entry of queryIds is written as a stringElements item inside a nullable array. For
    ''' example, {"a","b"} produces two items, while Nothing sends a nil array element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DeleteQueries(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayItemAttribute("stringElements"), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> ByVal queryIds() As String)
        ' The operation has no outputs; an exception from Invoke is the only sign of failure.
        Me.Invoke("DeleteQueries", New Object() {sessionId, queryIds})
    End Sub
    
    Public Function BeginDeleteQueries(ByVal sessionId As String, ByVal queryIds() As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same two values as DeleteQueries go into the request.
        Return Me.BeginInvoke("DeleteQueries", New Object() {sessionId, queryIds}, callback, asyncState)
    End Function
    
    Public Sub EndDeleteQueries(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault raised by the server for the delete.
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' This overload forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub DeleteQueriesAsync(ByVal sessionId As String, ByVal queryIds() As String)
        Me.DeleteQueriesAsync(sessionId, queryIds, Nothing)
    End Sub
    
    Public Overloads Sub DeleteQueriesAsync(ByVal sessionId As String, ByVal queryIds() As String, ByVal userState As Object)
        ' The delegate is created on first use and reused for every later DeleteQueriesAsync call.
        If (Me.DeleteQueriesOperationCompleted Is Nothing) Then
            Me.DeleteQueriesOperationCompleted = AddressOf Me.OnDeleteQueriesOperationCompleted
        End If
        Me.InvokeAsync("DeleteQueries", New Object() {sessionId, queryIds}, Me.DeleteQueriesOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteQueriesOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteQueriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs is used because nothing is returned.
            RaiseEvent DeleteQueriesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the session, a query id and a QueryPropertiesRequired object, and returns one
    ''' QueryProperties from the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQuery(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal queryId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal queryPropertiesRequired As QueryPropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetQueryReturn", IsNullable:=true)> QueryProperties
        Dim results() As Object = Me.Invoke("GetQuery", New Object() {sessionId, queryId, queryPropertiesRequired})
        ' The return element is nullable, so a nil reply becomes Nothing.
        Return CType(results(0),QueryProperties)
    End Function
    
    Public Function BeginGetQuery(ByVal sessionId As String, ByVal queryId As String, ByVal queryPropertiesRequired As QueryPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The three-element request matches GetQuery.
        Return Me.BeginInvoke("GetQuery", New Object() {sessionId, queryId, queryPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Function EndGetQuery(ByVal asyncResult As System.IAsyncResult) As QueryProperties
        ' Blocks on the matching Begin call and rethrows its fault, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),QueryProperties)
    End Function
    
    ''' <summary>
    ''' This overload forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub GetQueryAsync(ByVal sessionId As String, ByVal queryId As String, ByVal queryPropertiesRequired As QueryPropertiesRequired)
        Me.GetQueryAsync(sessionId, queryId, queryPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub GetQueryAsync(ByVal sessionId As String, ByVal queryId As String, ByVal queryPropertiesRequired As QueryPropertiesRequired, ByVal userState As Object)
        ' The delegate is created on first use and reused for every later GetQueryAsync call.
        If (Me.GetQueryOperationCompleted Is Nothing) Then
            Me.GetQueryOperationCompleted = AddressOf Me.OnGetQueryOperationCompleted
        End If
        Me.InvokeAsync("GetQuery", New Object() {sessionId, queryId, queryPropertiesRequired}, Me.GetQueryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQueryOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetQueryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is passed into GetQueryCompletedEventArgs, together with the
            ' error and cancellation state.
            RaiseEvent GetQueryCompleted(Me, New GetQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a SetQueryProperties object for the session and returns nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetQuery(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setQueryProperties As SetQueryProperties)
        ' Success means only that Invoke returned without throwing.
        Me.Invoke("SetQuery", New Object() {sessionId, setQueryProperties})
    End Sub
    
    Public Function BeginSetQuery(ByVal sessionId As String, ByVal setQueryProperties As SetQueryProperties, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The two-element request matches SetQuery.
        Return Me.BeginInvoke("SetQuery", New Object() {sessionId, setQueryProperties}, callback, asyncState)
    End Function
    
    Public Sub EndSetQuery(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from the call started by BeginSetQuery.
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' This overload forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub SetQueryAsync(ByVal sessionId As String, ByVal setQueryProperties As SetQueryProperties)
        Me.SetQueryAsync(sessionId, setQueryProperties, Nothing)
    End Sub
    
    Public Overloads Sub SetQueryAsync(ByVal sessionId As String, ByVal setQueryProperties As SetQueryProperties, ByVal userState As Object)
        ' The delegate is created on first use and reused for every later SetQueryAsync call.
        If (Me.SetQueryOperationCompleted Is Nothing) Then
            Me.SetQueryOperationCompleted = AddressOf Me.OnSetQueryOperationCompleted
        End If
        Me.InvokeAsync("SetQuery", New Object() {sessionId, setQueryProperties}, Me.SetQueryOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetQueryOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetQueryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event carries only error, cancellation and userState, because the call has no
            ' results.
            RaiseEvent SetQueryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a unit group id for the session and returns nothing; a fault surfaces as an exception
    ''' from Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EvaluateUnitGroupQuery(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String)
        Me.Invoke("EvaluateUnitGroupQuery", New Object() {sessionId, unitGroupId})
    End Sub
    
    Public Function BeginEvaluateUnitGroupQuery(ByVal sessionId As String, ByVal unitGroupId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request holds the same two values as EvaluateUnitGroupQuery.
        Return Me.BeginInvoke("EvaluateUnitGroupQuery", New Object() {sessionId, unitGroupId}, callback, asyncState)
    End Function
    
    Public Sub EndEvaluateUnitGroupQuery(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any fault from the matching Begin call.
        Me.EndInvoke(asyncResult)
    End Sub
    
    ''' <summary>
    ''' This overload forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub EvaluateUnitGroupQueryAsync(ByVal sessionId As String, ByVal unitGroupId As String)
        Me.EvaluateUnitGroupQueryAsync(sessionId, unitGroupId, Nothing)
    End Sub
    
    Public Overloads Sub EvaluateUnitGroupQueryAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal userState As Object)
        ' The delegate is created on first use and reused for every later
        ' EvaluateUnitGroupQueryAsync call.
        If (Me.EvaluateUnitGroupQueryOperationCompleted Is Nothing) Then
            Me.EvaluateUnitGroupQueryOperationCompleted = AddressOf Me.OnEvaluateUnitGroupQueryOperationCompleted
        End If
        Me.InvokeAsync("EvaluateUnitGroupQuery", New Object() {sessionId, unitGroupId}, Me.EvaluateUnitGroupQueryOperationCompleted, userState)
    End Sub
    
    Private Sub OnEvaluateUnitGroupQueryOperationCompleted(ByVal arg As Object)
        If (Not (Me.EvaluateUnitGroupQueryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results are passed on; handlers must check Error to learn whether the call
            ' failed.
            RaiseEvent EvaluateUnitGroupQueryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the unit-group list, this request has no unitType. Only sessionId, unitId and the
    ''' required-properties object are sent, yet the reply has the same four-part shape.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitInventoryComponentList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitInventoryComponentPropertiesRequired As UnitInventoryComponentPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitInventoryComponents As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfUnitInventoryComponentsSpecified As Boolean)
        ' The three-element array must match the three request parameters in order.
        Dim results() As Object = Me.Invoke("OpenUnitInventoryComponentList", New Object() {sessionId, unitId, unitInventoryComponentPropertiesRequired})
        ' The reply indexes run handle, handle flag, total, total flag, as in the unit-group list.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' GetUnitInventoryComponents takes a plain Long, so read OpenListHandle.Value only when
        ' this flag is True.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' For example, a reply with a total of 40 sets the count to 40 and its flag to True. An
        ' absent total leaves Nothing and False.
        totalNoOfUnitInventoryComponents = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitInventoryComponentsSpecified = CType(results(3),Boolean)
    End Sub
    
    Public Function BeginOpenUnitInventoryComponentList(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryComponentPropertiesRequired As UnitInventoryComponentPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The handle and total are not available until EndOpenUnitInventoryComponentList is called
        ' with this IAsyncResult.
        Return Me.BeginInvoke("OpenUnitInventoryComponentList", New Object() {sessionId, unitId, unitInventoryComponentPropertiesRequired}, callback, asyncState)
    End Function
    
    Public Sub EndOpenUnitInventoryComponentList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUnitInventoryComponents As System.Nullable(Of Long), ByRef totalNoOfUnitInventoryComponentsSpecified As Boolean)
        ' Blocks until the reply arrives and rethrows any fault from the call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The mapping here must stay identical to OpenUnitInventoryComponentList.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfUnitInventoryComponents = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitInventoryComponentsSpecified = CType(results(3),Boolean)
    End Sub
    
    ''' <summary>
    ''' This overload forwards with a userState of Nothing.
    ''' </summary>
    Public Overloads Sub OpenUnitInventoryComponentListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryComponentPropertiesRequired As UnitInventoryComponentPropertiesRequired)
        Me.OpenUnitInventoryComponentListAsync(sessionId, unitId, unitInventoryComponentPropertiesRequired, Nothing)
    End Sub
    
    Public Overloads Sub OpenUnitInventoryComponentListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitInventoryComponentPropertiesRequired As UnitInventoryComponentPropertiesRequired, ByVal userState As Object)
        ' The delegate is created on first use and reused for every later
        ' OpenUnitInventoryComponentListAsync call.
        If (Me.OpenUnitInventoryComponentListOperationCompleted Is Nothing) Then
            Me.OpenUnitInventoryComponentListOperationCompleted = AddressOf Me.OnOpenUnitInventoryComponentListOperationCompleted
        End If
        Me.InvokeAsync("OpenUnitInventoryComponentList", New Object() {sessionId, unitId, unitInventoryComponentPropertiesRequired}, Me.OpenUnitInventoryComponentListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenUnitInventoryComponentListOperationCompleted(ByVal arg As Object)
        ' Without a handler, the handle returned by this call is lost, so the list cannot be
        ' fetched from or closed.
        If (Not (Me.OpenUnitInventoryComponentListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, in handle/flag/total/flag order, goes into
            ' OpenUnitInventoryComponentListCompletedEventArgs.
            RaiseEvent OpenUnitInventoryComponentListCompleted(Me, New OpenUnitInventoryComponentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches a batch from an open inventory-component list. For example, with a handle of 7 and a
    ''' count of 10, the request is {sessionId, 7, 10}.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitInventoryComponents(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryComponents As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("unitInventoryComponentPropertiesArray", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("GetUnitInventoryComponentsReturn", IsNullable:=true)> UnitInventoryComponentProperties()
        ' Both Long arguments are value types and are always sent, even when 0.
        Dim results() As Object = Me.Invoke("GetUnitInventoryComponents", New Object() {sessionId, listHandle, noOfUnitInventoryComponents})
        ' The return array is nullable, so a nil reply gives Nothing instead of an empty array.
        Return CType(results(0),UnitInventoryComponentProperties())
    End Function
    
    Public Function BeginGetUnitInventoryComponents(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryComponents As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The request matches GetUnitInventoryComponents, so EndGetUnitInventoryComponents reads
        ' index 0 the same way.
        Return Me.BeginInvoke("GetUnitInventoryComponents", New Object() {sessionId, listHandle, noOfUnitInventoryComponents}, callback, asyncState)
    End Function
    
    Public Function EndGetUnitInventoryComponents(ByVal asyncResult As System.IAsyncResult) As UnitInventoryComponentProperties()
        ' Blocks on the matching Begin call and rethrows its fault, if any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UnitInventoryComponentProperties())
    End Function
    
    ''' <summary>
    ''' This overload forwards with a userState of Nothing to the overload that takes a userState.
    ''' </summary>
    Public Overloads Sub GetUnitInventoryComponentsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitInventoryComponents As Long)
        Me.GetUnitInventoryComponentsAsync(sessionId, listHandle, noOfUnitInventoryComponents, Nothing)
    End Sub
    
End Class
