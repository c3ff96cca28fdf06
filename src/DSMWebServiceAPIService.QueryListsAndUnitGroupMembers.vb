' Wraps three paged listing operations on a remote SOAP service: the list of queries, the results
' of one query, and the unit-group members of one unit group. Each follows an open, fetch, close
' sequence. The open call returns a Long list handle and a total count, the get call takes a
' handle plus how many items to fetch and returns an array, and the close call takes the handle
' again. Most operations come in three forms: a blocking call through Invoke, a Begin/End pair
' through BeginInvoke and EndInvoke, and an event-based Async overload through InvokeAsync, whose
' private completion handler raises the matching Completed event. The session id is the first
' argument on every call, and each operation caches its own completion delegate in a field after
' first use.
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
    Public Overloads Sub EndOpenQueryList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfQueries As System.Nullable(Of Long), ByRef totalNoOfQueriesSpecified As Boolean)
        ' EndInvoke waits for the request started through BeginInvoke to finish and throws if that
        ' call failed. It returns the ByRef outputs as an object array in declaration order, so
        ' the indexes 0 to 3 below must stay in step with the parameter order.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' If the handle element is absent or nil, the slot holds Nothing, and CType turns that
        ' into a Nullable whose HasValue is False rather than throwing.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' CType of Nothing to Boolean gives False, so a missing flag reads as not specified.
        ' Callers should consult this flag before trusting OpenListHandle.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The count pair at indexes 2 and 3 is unpacked the same way as the handle pair at 0 and
        ' 1.
        totalNoOfQueries = CType(results(2),System.Nullable(Of Long))
        totalNoOfQueriesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenQueryListAsync(ByVal sessionId As String, ByVal queryPropertiesRequired As QueryPropertiesRequired)
        ' Passes Nothing as userState, so the completed event's UserState is Nothing and a handler
        ' cannot use it to tell overlapping OpenQueryList calls apart.
        Me.OpenQueryListAsync(sessionId, queryPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenQueryListAsync(ByVal sessionId As String, ByVal queryPropertiesRequired As QueryPropertiesRequired, ByVal userState As Object)
        ' The completion delegate is created only on first use and then kept in the field, so
        ' repeated Async calls reuse one delegate instead of allocating a new one each time.
        If (Me.OpenQueryListOperationCompleted Is Nothing) Then
            Me.OpenQueryListOperationCompleted = AddressOf Me.OnOpenQueryListOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, it calls the cached delegate with
        ' an InvokeCompletedEventArgs, normally on the synchronization context that was current
        ' when this method ran.
        Me.InvokeAsync("OpenQueryList", New Object() {sessionId, queryPropertiesRequired}, Me.OpenQueryListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the framework's untyped completion argument and turns it into the typed
    ''' OpenQueryListCompleted event.
    ''' </summary>
    Private Sub OnOpenQueryListOperationCompleted(ByVal arg As Object)
        ' OpenQueryListCompletedEvent is the hidden backing field that Visual Basic generates for
        ' the event. It is Nothing while no handler is attached, and then the result is dropped
        ' without building an args object.
        If (Not (Me.OpenQueryListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the same four ByRef values in the order the End method reads them.
            ' Error, Cancelled and UserState are passed through unchanged.
            RaiseEvent OpenQueryListCompleted(Me, New OpenQueryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQueries(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfQueries As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetQueriesReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("queryPropertiesArray", IsNullable:=false)> QueryProperties()
        ' Invoke serializes the three arguments into one wrapped literal request element, blocks
        ' until the reply comes back and throws on a SOAP fault. Because the function has no ByRef
        ' parameters, results(0) is the return value.
        Dim results() As Object = Me.Invoke("GetQueries", New Object() {sessionId, listHandle, noOfQueries})
        ' The returned array element is declared nullable, so callers must handle Nothing as well
        ' as an empty array.
        Return CType(results(0),QueryProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetQueries(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfQueries As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same request without blocking. The callback fires on completion, and
        ' asyncState comes back through the IAsyncResult's AsyncState property.
        Return Me.BeginInvoke("GetQueries", New Object() {sessionId, listHandle, noOfQueries}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetQueries(ByVal asyncResult As System.IAsyncResult) As QueryProperties()
        ' Expects the IAsyncResult returned by BeginGetQueries. EndInvoke blocks if the call is
        ' still running and throws any error it produced.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),QueryProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQueriesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfQueries As Long)
        ' Delegates to the four-argument overload with a Nothing user state.
        Me.GetQueriesAsync(sessionId, listHandle, noOfQueries, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQueriesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfQueries As Long, ByVal userState As Object)
        ' GetQueries has its own cached delegate field, separate from the other operations, so
        ' each completion is routed to the event that belongs to its operation.
        If (Me.GetQueriesOperationCompleted Is Nothing) Then
            Me.GetQueriesOperationCompleted = AddressOf Me.OnGetQueriesOperationCompleted
        End If
        ' listHandle and noOfQueries are plain ByVal Long values, so both are always sent. No
        ' Specified flag is involved on the request side.
        Me.InvokeAsync("GetQueries", New Object() {sessionId, listHandle, noOfQueries}, Me.GetQueriesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the GetQueries request started by InvokeAsync completes, successfully or not.
    ''' </summary>
    Private Sub OnGetQueriesOperationCompleted(ByVal arg As Object)
        ' A check on the backing field avoids building event arguments when nothing subscribes to
        ' GetQueriesCompleted.
        If (Not (Me.GetQueriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results here holds a single element, the QueryProperties array, which is the same
            ' value EndGetQueries would return.
            RaiseEvent GetQueriesCompleted(Me, New GetQueriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseQueryList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The array Invoke returns is discarded because the operation has no outputs. A failure
        ' still surfaces as an exception from Invoke.
        Me.Invoke("CloseQueryList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseQueryList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Both sessionId and listHandle are sent again because the close request carries no other
        ' state.
        Return Me.BeginInvoke("CloseQueryList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseQueryList(ByVal asyncResult As System.IAsyncResult)
        ' EndInvoke is called only to wait for completion and to rethrow any failure; there is no
        ' result to read.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseQueryListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Starts CloseQueryList without a user state.
        Me.CloseQueryListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseQueryListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Lazily builds and caches the completion delegate for CloseQueryList, following the same
        ' rule as the other operations.
        If (Me.CloseQueryListOperationCompleted Is Nothing) Then
            Me.CloseQueryListOperationCompleted = AddressOf Me.OnCloseQueryListOperationCompleted
        End If
        ' The argument order sessionId, listHandle must match the order used by the blocking and
        ' Begin forms, since the serializer maps the array by position.
        Me.InvokeAsync("CloseQueryList", New Object() {sessionId, listHandle}, Me.CloseQueryListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the Async close call. It is reached only through the delegate cached
    ''' above.
    ''' </summary>
    Private Sub OnCloseQueryListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseQueryListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A close has no outputs, so the plain AsyncCompletedEventArgs is raised in place of a
            ' type that carries Results.
            RaiseEvent CloseQueryListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenQueryResultList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal queryId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal queryResultPropertiesRequired As QueryResultPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfQueryResults As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfQueryResultsSpecified As Boolean)
        ' Only the three ByVal arguments go into the request. The four ByRef parameters are
        ' outputs only, and their incoming values are overwritten from the reply.
        Dim results() As Object = Me.Invoke("OpenQueryResultList", New Object() {sessionId, queryId, queryResultPropertiesRequired})
        ' Index 0 is the handle for the result list, and index 1 says whether it was supplied.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' Index 2 is the total number of results the opened list holds, and index 3 is its
        ' Specified flag. An unset flag leaves the Nullable empty.
        totalNoOfQueryResults = CType(results(2),System.Nullable(Of Long))
        totalNoOfQueryResultsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenQueryResultList(ByVal sessionId As String, ByVal queryId As String, ByVal queryResultPropertiesRequired As QueryResultPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes no ByRef parameters. The four outputs are delivered only by
        ' EndOpenQueryResultList.
        Return Me.BeginInvoke("OpenQueryResultList", New Object() {sessionId, queryId, queryResultPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EndOpenQueryResultList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfQueryResults As System.Nullable(Of Long), ByRef totalNoOfQueryResultsSpecified As Boolean)
        ' Must receive the IAsyncResult from BeginOpenQueryResultList. The unpacking then mirrors
        ' the blocking method exactly.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Nothing in either nullable slot becomes an empty Nullable, not zero.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total count is copied out together with its flag, so a caller can size paging before
        ' the first fetch.
        totalNoOfQueryResults = CType(results(2),System.Nullable(Of Long))
        totalNoOfQueryResultsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenQueryResultListAsync(ByVal sessionId As String, ByVal queryId As String, ByVal queryResultPropertiesRequired As QueryResultPropertiesRequired)
        ' Convenience overload that sends Nothing as userState.
        Me.OpenQueryResultListAsync(sessionId, queryId, queryResultPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenQueryResultListAsync(ByVal sessionId As String, ByVal queryId As String, ByVal queryResultPropertiesRequired As QueryResultPropertiesRequired, ByVal userState As Object)
        ' Caches the delegate for this operation on its first Async call.
        If (Me.OpenQueryResultListOperationCompleted Is Nothing) Then
            Me.OpenQueryResultListOperationCompleted = AddressOf Me.OnOpenQueryResultListOperationCompleted
        End If
        ' queryId is a String declared nullable on the wire, so Nothing is sent as a nil element
        ' rather than being rejected here.
        Me.InvokeAsync("OpenQueryResultList", New Object() {sessionId, queryId, queryResultPropertiesRequired}, Me.OpenQueryResultListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the framework completion into the OpenQueryResultListCompleted event.
    ''' </summary>
    Private Sub OnOpenQueryResultListOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is registered for this event.
        If (Not (Me.OpenQueryResultListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the four output values in the same index order as the End method.
            RaiseEvent OpenQueryResultListCompleted(Me, New OpenQueryResultListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQueryResults(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfResults As Long) As <System.Xml.Serialization.XmlArray("GetQueryResultsReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("queryResultPropertiesArray", IsNullable:=false)> QueryResultProperties()
        ' noOfResults caps how many entries this request asks for from the list identified by
        ' listHandle. The reply array comes back as results(0).
        Dim results() As Object = Me.Invoke("GetQueryResults", New Object() {sessionId, listHandle, noOfResults})
        ' Like GetQueries, the array element is nullable, so Nothing is a possible result and must
        ' be handled alongside an empty array.
        Return CType(results(0),QueryResultProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetQueryResults(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfResults As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking variant. The result is read later with EndGetQueryResults.
        Return Me.BeginInvoke("GetQueryResults", New Object() {sessionId, listHandle, noOfResults}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetQueryResults(ByVal asyncResult As System.IAsyncResult) As QueryResultProperties()
        ' Blocks if the request is still pending and rethrows its error. Otherwise it returns the
        ' deserialized array.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),QueryResultProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQueryResultsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfResults As Long)
        ' Forwards with a Nothing user state.
        Me.GetQueryResultsAsync(sessionId, listHandle, noOfResults, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQueryResultsAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfResults As Long, ByVal userState As Object)
        ' The delegate is created on the first GetQueryResultsAsync call and reused afterwards.
        If (Me.GetQueryResultsOperationCompleted Is Nothing) Then
            Me.GetQueryResultsOperationCompleted = AddressOf Me.OnGetQueryResultsOperationCompleted
        End If
        ' The three arguments are packed in parameter order, matching the synchronous call.
        Me.InvokeAsync("GetQueryResults", New Object() {sessionId, listHandle, noOfResults}, Me.GetQueryResultsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked by the framework when the GetQueryResults Async request ends.
    ''' </summary>
    Private Sub OnGetQueryResultsOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when GetQueryResultsCompleted has no subscribers.
        If (Not (Me.GetQueryResultsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the single-element Results array together with the error, cancel and
            ' user-state values.
            RaiseEvent GetQueryResultsCompleted(Me, New GetQueryResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseQueryResultList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Releases the result list named by listHandle. The returned array is ignored since there
        ' are no outputs.
        Me.Invoke("CloseQueryResultList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseQueryResultList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the close without blocking, using the caller's callback and state.
        Return Me.BeginInvoke("CloseQueryResultList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseQueryResultList(ByVal asyncResult As System.IAsyncResult)
        ' Called to complete the asynchronous close and to let any SOAP fault or transport error
        ' surface as an exception.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseQueryResultListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Uses a Nothing user state.
        Me.CloseQueryResultListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseQueryResultListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Builds the close-result-list delegate once and stores it for reuse.
        If (Me.CloseQueryResultListOperationCompleted Is Nothing) Then
            Me.CloseQueryResultListOperationCompleted = AddressOf Me.OnCloseQueryResultListOperationCompleted
        End If
        ' Sends the same two values as the synchronous close.
        Me.InvokeAsync("CloseQueryResultList", New Object() {sessionId, listHandle}, Me.CloseQueryResultListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for CloseQueryResultListAsync.
    ''' </summary>
    Private Sub OnCloseQueryResultListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseQueryResultListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with AsyncCompletedEventArgs because the close returns no data.
            RaiseEvent CloseQueryResultListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitGroupUnitGroupMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitGroups As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
            System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfUnitGroupsSpecified As Boolean)
        ' Sends the session, the unit group id and the property selection. The reply fills the
        ' four ByRef outputs in declaration order.
        Dim results() As Object = Me.Invoke("OpenUnitGroupUnitGroupMembersList", New Object() {sessionId, unitGroupId, unitGroupPropertiesRequired})
        ' The handle pair sits at indexes 0 and 1; a nil handle becomes an empty Nullable.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total member count and its Specified flag sit at indexes 2 and 3.
        totalNoOfUnitGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitGroupUnitGroupMembersList(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes only the input values. The outputs are retrieved by
        ' EndOpenUnitGroupUnitGroupMembersList.
        Return Me.BeginInvoke("OpenUnitGroupUnitGroupMembersList", New Object() {sessionId, unitGroupId, unitGroupPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EndOpenUnitGroupUnitGroupMembersList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfUnitGroups As System.Nullable(Of Long), ByRef totalNoOfUnitGroupsSpecified As Boolean)
        ' The same four-slot unpacking as the synchronous method. EndInvoke throws here if the
        ' request failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The count is copied together with its flag, so callers can tell a missing count from an
        ' actual value.
        totalNoOfUnitGroups = CType(results(2),System.Nullable(Of Long))
        totalNoOfUnitGroupsSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitGroupUnitGroupMembersListAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired)
        ' Overload without a user state.
        Me.OpenUnitGroupUnitGroupMembersListAsync(sessionId, unitGroupId, unitGroupPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitGroupUnitGroupMembersListAsync(ByVal sessionId As String, ByVal unitGroupId As String, ByVal unitGroupPropertiesRequired As UnitGroupPropertiesRequired, ByVal userState As Object)
        ' The delegate for this operation is created lazily and cached in its own field.
        If (Me.OpenUnitGroupUnitGroupMembersListOperationCompleted Is Nothing) Then
            Me.OpenUnitGroupUnitGroupMembersListOperationCompleted = AddressOf Me.OnOpenUnitGroupUnitGroupMembersListOperationCompleted
        End If
        ' The argument array matches the synchronous and Begin forms element for element.
        Me.InvokeAsync("OpenUnitGroupUnitGroupMembersList", New Object() {sessionId, unitGroupId, unitGroupPropertiesRequired}, Me.OpenUnitGroupUnitGroupMembersListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Maps the framework completion onto OpenUnitGroupUnitGroupMembersListCompleted.
    ''' </summary>
    Private Sub OnOpenUnitGroupUnitGroupMembersListOperationCompleted(ByVal arg As Object)
        ' No event arguments are built when the event has no handlers.
        If (Not (Me.OpenUnitGroupUnitGroupMembersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the four output values in the same order the End method reads them.
            RaiseEvent OpenUnitGroupUnitGroupMembersListCompleted(Me, New OpenUnitGroupUnitGroupMembersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitGroupUnitGroupMembers(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitGroups As Long) As <System.Xml.Serialization.XmlArray("GetUnitGroupUnitGroupMembersReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitGroupPropertiesArray", IsNullable:=false)> UnitGroupProperties()
        ' noOfUnitGroups limits how many members this call asks for from the open list. results(0)
        ' is the returned array.
        Dim results() As Object = Me.Invoke("GetUnitGroupUnitGroupMembers", New Object() {sessionId, listHandle, noOfUnitGroups})
        ' The array may be Nothing because its element is declared nullable, so callers should
        ' test for it before looping.
        Return CType(results(0),UnitGroupProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitGroupUnitGroupMembers(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitGroups As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of the member fetch. It pairs with EndGetUnitGroupUnitGroupMembers.
        Return Me.BeginInvoke("GetUnitGroupUnitGroupMembers", New Object() {sessionId, listHandle, noOfUnitGroups}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitGroupUnitGroupMembers(ByVal asyncResult As System.IAsyncResult) As UnitGroupProperties()
        ' Waits for and unpacks the reply, or throws the stored error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),UnitGroupProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupUnitGroupMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitGroups As Long)
        ' Forwards with a Nothing user state.
        Me.GetUnitGroupUnitGroupMembersAsync(sessionId, listHandle, noOfUnitGroups, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitGroupUnitGroupMembersAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfUnitGroups As Long, ByVal userState As Object)
        ' Caches the delegate for member fetches on first use.
        If (Me.GetUnitGroupUnitGroupMembersOperationCompleted Is Nothing) Then
            Me.GetUnitGroupUnitGroupMembersOperationCompleted = AddressOf Me.OnGetUnitGroupUnitGroupMembersOperationCompleted
        End If
        ' Packs the arguments in the same order as the blocking call.
        Me.InvokeAsync("GetUnitGroupUnitGroupMembers", New Object() {sessionId, listHandle, noOfUnitGroups}, Me.GetUnitGroupUnitGroupMembersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a GetUnitGroupUnitGroupMembersAsync request finishes.
    ''' </summary>
    Private Sub OnGetUnitGroupUnitGroupMembersOperationCompleted(ByVal arg As Object)
        ' Returns without raising anything if no handler has subscribed.
        If (Not (Me.GetUnitGroupUnitGroupMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the one-element Results array and the completion status into the typed event
            ' arguments.
            RaiseEvent GetUnitGroupUnitGroupMembersCompleted(Me, New GetUnitGroupUnitGroupMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitGroupUnitGroupMembersList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' Closes the member list for the given handle. There is no output, so the result of Invoke
        ' is discarded.
        Me.Invoke("CloseUnitGroupUnitGroupMembersList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitGroupUnitGroupMembersList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking close, completed by EndCloseUnitGroupUnitGroupMembersList.
        Return Me.BeginInvoke("CloseUnitGroupUnitGroupMembersList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitGroupUnitGroupMembersList(ByVal asyncResult As System.IAsyncResult)
        ' Completes the asynchronous close and rethrows any failure it recorded.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitGroupUnitGroupMembersListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards to the overload that also takes a user state, passing Nothing.
        Me.CloseUnitGroupUnitGroupMembersListAsync(sessionId, listHandle, Nothing)
    End Sub
    
End Class
