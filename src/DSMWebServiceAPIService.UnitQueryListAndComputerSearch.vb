Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenUnitQueryList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal unitQueryPropertiesRequired As UnitQueryPropertiesRequired, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfQueries As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true), System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfQueriesSpecified As Boolean)
        ' Like the other lists of one unit, the unit is named by unitId alone. Only the three
        ' inputs are sent.
        Dim results() As Object = Me.Invoke("OpenUnitQueryList", New Object() {sessionId, unitId, unitQueryPropertiesRequired})
        ' Reply order is handle, flag, total, flag.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' results(1) is filled by the serializer and records whether a handle element was in the
        ' reply. The handle is also nullable, so a caller needs to check both the flag and the
        ' handle before passing it to GetUnitQueries or CloseUnitQueryList.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' The total lets a caller size its GetUnitQueries pages. For example, paging through 25
        ' queries with noOfQueries 10 takes three calls, returning 10, 10 and 5.
        totalNoOfQueries = CType(results(2),System.Nullable(Of Long))
        ' As with the handle, False here means no total element arrived, so totalNoOfQueries
        ' should then not be read as a count.
        totalNoOfQueriesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenUnitQueryList(ByVal sessionId As String, ByVal unitId As String, ByVal unitQueryPropertiesRequired As UnitQueryPropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form takes only the three inputs. The four outputs are read later by
        ' EndOpenUnitQueryList, which must receive the IAsyncResult returned here.
        Return Me.BeginInvoke("OpenUnitQueryList", New Object() {sessionId, unitId, unitQueryPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenUnitQueryList(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfQueries As System.Nullable(Of Long), ByRef totalNoOfQueriesSpecified As Boolean)
        ' If the call is still running, EndInvoke waits for it. It throws any SOAP fault or
        ' transport error here, so the ByRef outputs are only assigned when the call succeeds.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same positional layout as the synchronous reply.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfQueries = CType(results(2),System.Nullable(Of Long))
        totalNoOfQueriesSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitQueryListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitQueryPropertiesRequired As UnitQueryPropertiesRequired)
        ' This forwards Nothing as the user state, so the completed event's UserState is Nothing
        ' and cannot tell this call apart from others started the same way.
        Me.OpenUnitQueryListAsync(sessionId, unitId, unitQueryPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenUnitQueryListAsync(ByVal sessionId As String, ByVal unitId As String, ByVal unitQueryPropertiesRequired As UnitQueryPropertiesRequired, ByVal userState As Object)
        ' The callback delegate is built on first use and then reused, so every later call of this
        ' operation completes through the same method.
        If (Me.OpenUnitQueryListOperationCompleted Is Nothing) Then
            Me.OpenUnitQueryListOperationCompleted = AddressOf Me.OnOpenUnitQueryListOperationCompleted
        End If
        ' InvokeAsync returns at once. The completion is posted through the synchronization
        ' context current at this call, so a call started on a UI thread raises its event there.
        Me.InvokeAsync("OpenUnitQueryList", New Object() {sessionId, unitId, unitQueryPropertiesRequired}, Me.OpenUnitQueryListOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenUnitQueryListOperationCompleted(ByVal arg As Object)
        ' OpenUnitQueryListCompletedEvent is the delegate Visual Basic keeps behind the event.
        ' With no handler attached, the results and any error are dropped without notice.
        If (Not (Me.OpenUnitQueryListCompletedEvent) Is Nothing) Then
            ' The argument arrives typed as Object, but InvokeAsync hands its callback an
            ' InvokeCompletedEventArgs, so this cast holds for calls started by
            ' OpenUnitQueryListAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the synchronous reply order.
            RaiseEvent OpenUnitQueryListCompleted(Me, New OpenUnitQueryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnitQueries(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfQueries As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetUnitQueriesReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("unitQueryPropertiesArray", IsNullable:=false)> UnitQueryProperties()
        ' listHandle is the handle from OpenUnitQueryList. noOfQueries is the page size
        ' requested.
        Dim results() As Object = Me.Invoke("GetUnitQueries", New Object() {sessionId, listHandle, noOfQueries})
        ' The array is declared nullable, so a nil reply yields Nothing rather than an empty
        ' array.
        Return CType(results(0),UnitQueryProperties())
    End Function
    
    '''<remarks/>
    Public Function BeginGetUnitQueries(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfQueries As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' listHandle and noOfQueries are Long values. Unlike the string inputs, they are always
        ' serialized and can never go out as nil.
        Return Me.BeginInvoke("GetUnitQueries", New Object() {sessionId, listHandle, noOfQueries}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUnitQueries(ByVal asyncResult As System.IAsyncResult) As UnitQueryProperties()
        ' EndInvoke rethrows a fault from the call, so a failed page shows up here as an exception
        ' rather than as an empty array.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' This reads the same single result slot as GetUnitQueries, and it can be Nothing here as
        ' well.
        Return CType(results(0),UnitQueryProperties())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnitQueriesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfQueries As Long)
        Me.GetUnitQueriesAsync(sessionId, listHandle, noOfQueries, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnitQueriesAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfQueries As Long, ByVal userState As Object)
        ' Like the other operations' callbacks, this one is created once and then shared by every
        ' later call.
        If (Me.GetUnitQueriesOperationCompleted Is Nothing) Then
            Me.GetUnitQueriesOperationCompleted = AddressOf Me.OnGetUnitQueriesOperationCompleted
        End If
        ' The boxed values go in the order of the synchronous method's parameters. Swapping
        ' listHandle and noOfQueries here would send each value in the other's element.
        Me.InvokeAsync("GetUnitQueries", New Object() {sessionId, listHandle, noOfQueries}, Me.GetUnitQueriesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnitQueriesOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the fetched page is discarded.
        If (Not (Me.GetUnitQueriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on, and the page sits in its first slot, as
            ' EndGetUnitQueries reads it.
            RaiseEvent GetUnitQueriesCompleted(Me, New GetUnitQueriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseUnitQueryList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' No reply values are read; a fault still throws as a SoapException.
        Me.Invoke("CloseUnitQueryList", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseUnitQueryList(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Like the other Begin methods, this does not block. EndCloseUnitQueryList must still be
        ' called to learn whether the close failed.
        Return Me.BeginInvoke("CloseUnitQueryList", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseUnitQueryList(ByVal asyncResult As System.IAsyncResult)
        ' The returned array is ignored. EndInvoke is called only to wait for the call and to
        ' throw if the close failed.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitQueryListAsync(ByVal sessionId As String, ByVal listHandle As Long)
        Me.CloseUnitQueryListAsync(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseUnitQueryListAsync(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        If (Me.CloseUnitQueryListOperationCompleted Is Nothing) Then
            Me.CloseUnitQueryListOperationCompleted = AddressOf Me.OnCloseUnitQueryListOperationCompleted
        End If
        ' Only sessionId and listHandle are sent, matching the synchronous CloseUnitQueryList.
        Me.InvokeAsync("CloseUnitQueryList", New Object() {sessionId, listHandle}, Me.CloseUnitQueryListOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseUnitQueryListOperationCompleted(ByVal arg As Object)
        ' Without a handler, a failed close goes unnoticed, since this event is the only place its
        ' error is reported.
        If (Not (Me.CloseUnitQueryListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Close carries no results, so plain AsyncCompletedEventArgs are enough.
            RaiseEvent CloseUnitQueryListCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SearchComputerProperty(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal propertyType As PROPERTYTYPE, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal propertyValue As String) As <System.Xml.Serialization.XmlArrayAttribute("computerIds", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("stringElements")> String()
        ' propertyType is an enum, a value type, so it is always sent. The ids of the
        ' computers whose property holds propertyValue come back as stringElements items.
        Dim results() As Object = Me.Invoke("SearchComputerProperty", New Object() {sessionId, propertyType, propertyValue})
        ' computerIds is nullable, so a search with no match may come back as Nothing or as an
        ' empty array. Callers should test for both.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Function BeginSearchComputerProperty(ByVal sessionId As String, ByVal propertyType As PROPERTYTYPE, ByVal propertyValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' XmlSerializer writes enum values as their text names rather than numbers, so
        ' propertyType goes out the same way as in SearchComputerProperty.
        Return Me.BeginInvoke("SearchComputerProperty", New Object() {sessionId, propertyType, propertyValue}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndSearchComputerProperty(ByVal asyncResult As System.IAsyncResult) As String()
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The ids come from the single result slot and, as in the synchronous call, can be
        ' Nothing.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub SearchComputerPropertyAsync(ByVal sessionId As String, ByVal propertyType As PROPERTYTYPE, ByVal propertyValue As String)
        Me.SearchComputerPropertyAsync(sessionId, propertyType, propertyValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SearchComputerPropertyAsync(ByVal sessionId As String, ByVal propertyType As PROPERTYTYPE, ByVal propertyValue As String, ByVal userState As Object)
        If (Me.SearchComputerPropertyOperationCompleted Is Nothing) Then
            Me.SearchComputerPropertyOperationCompleted = AddressOf Me.OnSearchComputerPropertyOperationCompleted
        End If
        ' Each call completes through OnSearchComputerPropertyOperationCompleted, which raises the
        ' event on the context captured here.
        Me.InvokeAsync("SearchComputerProperty", New Object() {sessionId, propertyType, propertyValue}, Me.SearchComputerPropertyOperationCompleted, userState)
    End Sub
    
    Private Sub OnSearchComputerPropertyOperationCompleted(ByVal arg As Object)
        ' If nothing is subscribed, no event is raised and the found ids are lost.
        If (Not (Me.SearchComputerPropertyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SearchComputerPropertyCompleted(Me, New SearchComputerPropertyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
