' Client-side proxy members that call a SOAP web service to create, read and update software
' package procedures and queries. Each remote operation is offered in up to four forms: a blocking
' call through Invoke, a Begin/End pair, event-based Async overloads, and a private handler that
' turns the base class callback into a public event. Arguments are packed into an object array
' whose order must match the operation's parameters, then sent as wrapped literal documents. In
' every results array, element 0 is the return value and any later element is a ByRef output.
' Per-operation completion delegate fields are filled on the first Async call and then reused.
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
    Public Overloads Sub CreateAddedSoftwarePackageProcedure3Async(ByVal sessionId As String, ByVal softwarePackageProcedureProperties As CreateSoftwarePackageProcedureProperties3, ByVal sourcePath As String, ByVal userState As Object)
        ' The completion delegate is created only on the first asynchronous call and kept in a
        ' field, so later calls reuse the same instance instead of building a new one each time;
        ' every Async method in this class repeats this lazy step for its own field.
        If (Me.CreateAddedSoftwarePackageProcedure3OperationCompleted Is Nothing) Then
            ' AddressOf binds the private handler below. The base class calls it once the reply,
            ' error or cancellation is in, passing an InvokeCompletedEventArgs typed as Object.
            Me.CreateAddedSoftwarePackageProcedure3OperationCompleted = AddressOf Me.OnCreateAddedSoftwarePackageProcedure3OperationCompleted
        End If
        ' The operation name string and the order of the three array elements must match the
        ' service's operation exactly, because the base class maps them by position onto the
        ' request body. userState is handed back unchanged in the completion event, so a caller
        ' can tell overlapping calls apart.
        Me.InvokeAsync("CreateAddedSoftwarePackageProcedure3", New Object() {sessionId, softwarePackageProcedureProperties, sourcePath}, Me.CreateAddedSoftwarePackageProcedure3OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs after every finished call, whether it succeeded, failed or was cancelled, and forwards
    ''' the outcome to the public CreateAddedSoftwarePackageProcedure3Completed event.
    ''' </summary>
    Private Sub OnCreateAddedSoftwarePackageProcedure3OperationCompleted(ByVal arg As Object)
        ' CreateAddedSoftwarePackageProcedure3CompletedEvent is the backing delegate Visual Basic
        ' keeps for the event. When no handler is attached, it is Nothing and the outcome is
        ' dropped without further work.
        If (Not (Me.CreateAddedSoftwarePackageProcedure3CompletedEvent) Is Nothing) Then
            ' The base class passes its completion data as Object, so it is cast back before
            ' Results, Error, Cancelled and UserState are read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed call still raises this event with Error set, so handlers should check Error
            ' and Cancelled before using any result.
            RaiseEvent CreateAddedSoftwarePackageProcedure3Completed(Me, New CreateAddedSoftwarePackageProcedure3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetSoftwarePackageProcedureResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSoftwarePackageProcedure3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties3)
        ' The calling thread waits for the reply. A SOAP fault comes back as a thrown exception
        ' rather than a return value, so success is shown only by the absence of an exception,
        ' since the operation returns nothing.
        Me.Invoke("SetSoftwarePackageProcedure3", New Object() {sessionId, setSoftwarePackageProcedureProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetSoftwarePackageProcedure3(ByVal sessionId As String, ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the request and returns at once. The callback fires when the reply arrives, and
        ' asyncState is available on the returned IAsyncResult.
        Return Me.BeginInvoke("SetSoftwarePackageProcedure3", New Object() {sessionId, setSoftwarePackageProcedureProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetSoftwarePackageProcedure3(ByVal asyncResult As System.IAsyncResult)
        ' Must receive the IAsyncResult returned by BeginSetSoftwarePackageProcedure3. It blocks
        ' until the call ends and rethrows any error from the call, so it is the only place a
        ' Begin caller learns of failure.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePackageProcedure3Async(ByVal sessionId As String, ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties3)
        ' Passes Nothing as userState, so completions of overlapping calls made through this
        ' overload carry no distinguishing state.
        Me.SetSoftwarePackageProcedure3Async(sessionId, setSoftwarePackageProcedureProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSoftwarePackageProcedure3Async(ByVal sessionId As String, ByVal setSoftwarePackageProcedureProperties As SetSoftwarePackageProcedureProperties3, ByVal userState As Object)
        ' Each operation has its own delegate field, so each completion is routed to that
        ' operation's handler and event only.
        If (Me.SetSoftwarePackageProcedure3OperationCompleted Is Nothing) Then
            Me.SetSoftwarePackageProcedure3OperationCompleted = AddressOf Me.OnSetSoftwarePackageProcedure3OperationCompleted
        End If
        ' Returns without waiting. Errors reach the caller only through the
        ' SetSoftwarePackageProcedure3Completed event, never as a thrown exception here.
        Me.InvokeAsync("SetSoftwarePackageProcedure3", New Object() {sessionId, setSoftwarePackageProcedureProperties}, Me.SetSoftwarePackageProcedure3OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSoftwarePackageProcedure3OperationCompleted(ByVal arg As Object)
        ' Skips building event args when nobody has subscribed.
        If (Not (Me.SetSoftwarePackageProcedure3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The operation has no return value, so the plain AsyncCompletedEventArgs is raised
            ' and invokeArgs.Results is not passed on.
            RaiseEvent SetSoftwarePackageProcedure3Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageProceduresResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedures3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long) As <System.Xml.Serialization.XmlArrayAttribute("getSoftwarePackageProcedures", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false)> SoftwarePackageProcedureProperties3()
        ' listHandle and noOfSoftwarePackageProcedures are Long values without a nullable
        ' attribute, so they are always written into the request, even when zero. The results
        ' array has one element here, the return value.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedures3", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures})
        ' results(0) is the array read from the getSoftwarePackageProcedures wrapper element.
        ' Because that element is nullable, a nil reply yields Nothing rather than an empty array,
        ' so callers should test for Nothing before reading Length. For example, three
        ' softwarePackageProcedurePropertiesArray items give an array of Length 3.
        Return CType(results(0),SoftwarePackageProcedureProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageProcedures3(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same arguments in the same order as the blocking call; only the way of waiting differs.
        Return Me.BeginInvoke("GetSoftwarePackageProcedures3", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageProcedures3(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties3()
        ' EndInvoke returns a results array laid out like the one from Invoke, and it rethrows the
        ' call's error if there was one.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts to the same array type as the blocking form, so both routes hand back identical
        ' shapes.
        Return CType(results(0),SoftwarePackageProcedureProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedures3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long)
        ' Delegates to the four-argument overload with no user state.
        Me.GetSoftwarePackageProcedures3Async(sessionId, listHandle, noOfSoftwarePackageProcedures, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedures3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal userState As Object)
        ' Lazily creates this operation's delegate, as in the other Async methods.
        If (Me.GetSoftwarePackageProcedures3OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedures3OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedures3OperationCompleted
        End If
        ' The request is queued and the result arrives only through
        ' GetSoftwarePackageProcedures3Completed.
        Me.InvokeAsync("GetSoftwarePackageProcedures3", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, Me.GetSoftwarePackageProcedures3OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageProcedures3OperationCompleted(ByVal arg As Object)
        ' Without subscribers, the finished call's data is discarded here.
        If (Not (Me.GetSoftwarePackageProcedures3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array, not just element 0, is handed to
            ' GetSoftwarePackageProcedures3CompletedEventArgs together with error, cancellation
            ' and user state.
            RaiseEvent GetSoftwarePackageProcedures3Completed(Me, New GetSoftwarePackageProcedures3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageProcedureResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedure3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePackageProcedureReturn", IsNullable:=true)> SoftwarePackageProcedureProperties3
        ' All three parameters are marked IsNullable, so passing Nothing for any of them sends an
        ' explicit nil element instead of omitting it.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedure3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired})
        ' The return element GetSoftwarePackageProcedureReturn is nullable, so a nil reply comes
        ' back as Nothing rather than as an exception.
        Return CType(results(0),SoftwarePackageProcedureProperties3)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageProcedure3(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Argument order must stay identical to GetSoftwarePackageProcedure3, because the same
        ' operation name is sent.
        Return Me.BeginInvoke("GetSoftwarePackageProcedure3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageProcedure3(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties3
        ' Blocks until the matching Begin call completes; pass only the IAsyncResult from
        ' BeginGetSoftwarePackageProcedure3.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' A single SoftwarePackageProcedureProperties3 object is expected here, not an array as in
        ' the list operations.
        Return CType(results(0),SoftwarePackageProcedureProperties3)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedure3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired)
        ' Convenience overload with Nothing as user state.
        Me.GetSoftwarePackageProcedure3Async(sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedure3Async(ByVal sessionId As String, ByVal softwarePackageProcedureId As String, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired, ByVal userState As Object)
        ' The delegate is created once, then kept for later calls of this operation.
        If (Me.GetSoftwarePackageProcedure3OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedure3OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedure3OperationCompleted
        End If
        ' Completion is reported through GetSoftwarePackageProcedure3Completed.
        Me.InvokeAsync("GetSoftwarePackageProcedure3", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired}, Me.GetSoftwarePackageProcedure3OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageProcedure3OperationCompleted(ByVal arg As Object)
        ' No handler attached means nothing is raised.
        If (Not (Me.GetSoftwarePackageProcedure3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The full Results array is forwarded so the event args can expose the single
            ' procedure object.
            RaiseEvent GetSoftwarePackageProcedure3Completed(Me, New GetSoftwarePackageProcedure3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageProcedureGroupSoftwarePackageProceduresResponse3", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long) As <System.Xml.Serialization.XmlArrayAttribute("GetSoftwarePackageProcedureGroupSoftwarePackageProceduresReturn", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false)> SoftwarePackageProcedureProperties3()
        ' Takes the same listHandle and count pair as GetSoftwarePackageProcedures3 but calls a
        ' different operation. Its wrapper element is
        ' GetSoftwarePackageProcedureGroupSoftwarePackageProceduresReturn, while items use the
        ' same softwarePackageProcedurePropertiesArray name, so both calls yield
        ' SoftwarePackageProcedureProperties3 arrays.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures})
        ' A nil wrapper element gives Nothing, so an empty group and a nil reply can look
        ' different to callers: an empty array versus Nothing.
        Return CType(results(0),SoftwarePackageProcedureProperties3())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageProcedureGroupSoftwarePackageProcedures3(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Request contents match the blocking form element for element.
        Return Me.BeginInvoke("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageProcedureGroupSoftwarePackageProcedures3(ByVal asyncResult As System.IAsyncResult) As SoftwarePackageProcedureProperties3()
        ' Rethrows the call's error, if any, before the cast below is reached.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the array read from results(0), the only output of this operation.
        Return CType(results(0),SoftwarePackageProcedureProperties3())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long)
        ' Forwards with Nothing as user state.
        Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3Async(sessionId, listHandle, noOfSoftwarePackageProcedures, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwarePackageProcedures As Long, ByVal userState As Object)
        ' Lazy, one-time creation of this operation's completion delegate.
        If (Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3OperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3OperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureGroupSoftwarePackageProcedures3OperationCompleted
        End If
        ' The long operation name must be spelled exactly as the service defines it, since it
        ' selects the remote method.
        Me.InvokeAsync("GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3", New Object() {sessionId, listHandle, noOfSoftwarePackageProcedures}, Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageProcedureGroupSoftwarePackageProcedures3OperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached.
        If (Not (Me.GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the Results array so it can read the procedure array.
            RaiseEvent GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3Completed(Me, New GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="SetQueryResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetQuery2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal queryId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal setQueryProperties As SetQueryProperties3)
        ' The operation name carries the suffix 2 while the properties type carries 3. Both stay
        ' as written, because the name string must match the service's operation and the type must
        ' match its schema. No value is returned, so success means no exception.
        Me.Invoke("SetQuery2", New Object() {sessionId, queryId, setQueryProperties})
    End Sub
    
    '''<remarks/>
    Public Function BeginSetQuery2(ByVal sessionId As String, ByVal queryId As String, ByVal setQueryProperties As SetQueryProperties3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts SetQuery2 without waiting; the outcome is collected by EndSetQuery2.
        Return Me.BeginInvoke("SetQuery2", New Object() {sessionId, queryId, setQueryProperties}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndSetQuery2(ByVal asyncResult As System.IAsyncResult)
        ' Rethrows any error raised by the call; it has no result to return.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetQuery2Async(ByVal sessionId As String, ByVal queryId As String, ByVal setQueryProperties As SetQueryProperties3)
        ' Passes Nothing as user state to the full overload.
        Me.SetQuery2Async(sessionId, queryId, setQueryProperties, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetQuery2Async(ByVal sessionId As String, ByVal queryId As String, ByVal setQueryProperties As SetQueryProperties3, ByVal userState As Object)
        ' Creates the SetQuery2 completion delegate only once.
        If (Me.SetQuery2OperationCompleted Is Nothing) Then
            Me.SetQuery2OperationCompleted = AddressOf Me.OnSetQuery2OperationCompleted
        End If
        ' Queues the request; any error surfaces in SetQuery2Completed.
        Me.InvokeAsync("SetQuery2", New Object() {sessionId, queryId, setQueryProperties}, Me.SetQuery2OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetQuery2OperationCompleted(ByVal arg As Object)
        ' Returns without raising when there are no subscribers.
        If (Not (Me.SetQuery2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like SetSoftwarePackageProcedure3, this raises AsyncCompletedEventArgs without
            ' results, because the operation returns nothing.
            RaiseEvent SetQuery2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetQueryResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQuery2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal queryId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal queryPropertiesRequired As QueryPropertiesRequired3) As <System.Xml.Serialization.XmlElementAttribute("GetQueryReturn", IsNullable:=true)> QueryProperties3
        ' queryPropertiesRequired is nullable, so Nothing is sent as a nil element rather than
        ' left out.
        Dim results() As Object = Me.Invoke("GetQuery2", New Object() {sessionId, queryId, queryPropertiesRequired})
        ' The reply element GetQueryReturn is nullable, so a nil reply becomes Nothing.
        Return CType(results(0),QueryProperties3)
    End Function
    
    '''<remarks/>
    Public Function BeginGetQuery2(ByVal sessionId As String, ByVal queryId As String, ByVal queryPropertiesRequired As QueryPropertiesRequired3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as GetQuery2.
        Return Me.BeginInvoke("GetQuery2", New Object() {sessionId, queryId, queryPropertiesRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetQuery2(ByVal asyncResult As System.IAsyncResult) As QueryProperties3
        ' Waits for and rethrows the outcome of the BeginGetQuery2 call it is given.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts element 0 to QueryProperties3, the same type the blocking call returns.
        Return CType(results(0),QueryProperties3)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQuery2Async(ByVal sessionId As String, ByVal queryId As String, ByVal queryPropertiesRequired As QueryPropertiesRequired3)
        ' Uses Nothing as user state.
        Me.GetQuery2Async(sessionId, queryId, queryPropertiesRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQuery2Async(ByVal sessionId As String, ByVal queryId As String, ByVal queryPropertiesRequired As QueryPropertiesRequired3, ByVal userState As Object)
        ' Creates the GetQuery2 completion delegate only on first use.
        If (Me.GetQuery2OperationCompleted Is Nothing) Then
            Me.GetQuery2OperationCompleted = AddressOf Me.OnGetQuery2OperationCompleted
        End If
        ' The query result comes back only through GetQuery2Completed.
        Me.InvokeAsync("GetQuery2", New Object() {sessionId, queryId, queryPropertiesRequired}, Me.GetQuery2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQuery2OperationCompleted(ByVal arg As Object)
        ' Without subscribers, the result is discarded.
        If (Not (Me.GetQuery2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the Results array to GetQuery2CompletedEventArgs so the handler can reach the
            ' returned query properties.
            RaiseEvent GetQuery2Completed(Me, New GetQuery2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedureList(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByRef totalNumProcs As Integer) As <System.Xml.Serialization.XmlArrayAttribute("getSoftwarePackageProcedures", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("softwarePackageProcedurePropertiesArray", IsNullable:=false)> SoftwarePackageProcedureProperties4()
        ' Six inputs are sent. totalNumProcs is not among them, because it is a ByRef output that
        ' the service returns as a second result. softwarePackageProcedureTypes is a mask value
        ' sent without a nullable attribute. With no ResponseElementName set, the response element
        ' defaults to the method name followed by Response.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedureList", New Object() {sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired, index, numProcsRequired})
        ' Invoke puts the return value first and ByRef outputs after it, in declaration order. For
        ' example, a reply of 10 procedures with a total of 57 gives results = {array of 10, 57},
        ' so totalNumProcs becomes 57.
        totalNumProcs = CType(results(1),Integer)
        ' The returned array holds only the requested slice, so its Length can be smaller than
        ' totalNumProcs.
        Return CType(results(0),SoftwarePackageProcedureProperties4())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwarePackageProcedureList(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form has no totalNumProcs parameter; the count can be read only from the End
        ' call.
        Return Me.BeginInvoke("GetSoftwarePackageProcedureList", New Object() {sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired, index, numProcsRequired}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwarePackageProcedureList(ByVal asyncResult As System.IAsyncResult, ByRef totalNumProcs As Integer) As SoftwarePackageProcedureProperties4()
        ' Must get the IAsyncResult from BeginGetSoftwarePackageProcedureList. Any call error is
        ' rethrown here, before totalNumProcs is assigned.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same layout as the blocking call: element 1 is the total count.
        totalNumProcs = CType(results(1),Integer)
        ' Element 0 is the procedure array, typed as SoftwarePackageProcedureProperties4, not the
        ' version 3 type used by the other list calls.
        Return CType(results(0),SoftwarePackageProcedureProperties4())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureListAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long)
        ' Forwards all six inputs with Nothing as user state.
        Me.GetSoftwarePackageProcedureListAsync(sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired, index, numProcsRequired, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwarePackageProcedureListAsync(ByVal sessionId As String, ByVal softwarePackageId As String, ByVal softwarePackageProcedureTypes As SoftwarePackageProcedureTypeMask, ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2, ByVal index As Long, ByVal numProcsRequired As Long, ByVal userState As Object)
        ' Creates this operation's delegate on the first call only.
        If (Me.GetSoftwarePackageProcedureListOperationCompleted Is Nothing) Then
            Me.GetSoftwarePackageProcedureListOperationCompleted = AddressOf Me.OnGetSoftwarePackageProcedureListOperationCompleted
        End If
        ' Neither the count nor the array is available until
        ' GetSoftwarePackageProcedureListCompleted is raised.
        Me.InvokeAsync("GetSoftwarePackageProcedureList", New Object() {sessionId, softwarePackageId, softwarePackageProcedureTypes, softwarePackageProcedurePropertiesRequired, index, numProcsRequired}, Me.GetSoftwarePackageProcedureListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwarePackageProcedureListOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached.
        If (Not (Me.GetSoftwarePackageProcedureListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on, so both the procedure array and the total
            ' count reach the handler.
            RaiseEvent GetSoftwarePackageProcedureListCompleted(Me, New GetSoftwarePackageProcedureListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwarePackageProcedureResponse4", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwarePackageProcedure4(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedureId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwarePackageProcedurePropertiesRequired As SoftwarePackageProcedurePropertiesRequired2) As <System.Xml.Serialization.XmlElementAttribute("GetSoftwarePackageProcedureReturn", IsNullable:=true)> SoftwarePackageProcedureProperties4
        ' Uses SoftwarePackageProcedurePropertiesRequired2 and returns
        ' SoftwarePackageProcedureProperties4, while GetSoftwarePackageProcedure3 uses the earlier
        ' types. The two are separate operations with different response elements, though both
        ' name their return element GetSoftwarePackageProcedureReturn.
        Dim results() As Object = Me.Invoke("GetSoftwarePackageProcedure4", New Object() {sessionId, softwarePackageProcedureId, softwarePackageProcedurePropertiesRequired})
        ' Element 0 is the single procedure object; a nil reply gives Nothing.
        Return CType(results(0),SoftwarePackageProcedureProperties4)
    End Function
    
End Class
