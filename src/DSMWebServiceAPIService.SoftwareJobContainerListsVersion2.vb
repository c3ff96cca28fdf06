' Client-side proxy methods that call seven remote SOAP operations on software job containers:
' reading one container's properties, and opening, reading in batches and closing a container
' list, each list step in a plain and a recursive variant. Every operation comes in four shapes
' built on one pattern: a blocking call through Invoke, a Begin/End pair over BeginInvoke and
' EndInvoke, and event-based Async overloads that route completion through a cached callback
' delegate to a Completed event. The list operations are linked by a handle: the Open methods
' return a nullable handle plus a total count, and the Get and Close list methods take a handle as
' a plain Long, so a caller opens, fetches, then closes. Every shape passes the blocking method's
' name, so all four send the XML described by that method's attributes.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwareJobContainerResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainer2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2) As <System.Xml.Serialization.XmlElementAttribute("softwareJobContainerProperties2", IsNullable:=true)> SoftwareJobContainerProperties2
        ' Invoke serializes the three arguments into the wrapped request element, posts it and
        ' blocks until the response is deserialized, and a SOAP fault surfaces here as an
        ' exception. The string must equal this method's own name, because Invoke finds the
        ' serialization metadata by that name, and the array order must match the parameter order.
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainer2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2})
        ' results(0) is the single response element; because that element is nillable, a nil reply
        ' arrives as Nothing and CType passes it through, so callers must check for Nothing before
        ' reading properties.
        Return CType(results(0),SoftwareJobContainerProperties2)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobContainer2(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns the IAsyncResult that
        ' EndGetSoftwareJobContainer2 needs; the operation name ties it to the blocking method's
        ' attributes, so both shapes send identical XML.
        Return Me.BeginInvoke("GetSoftwareJobContainer2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobContainer2(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties2
        ' EndInvoke waits for the call started by BeginGetSoftwareJobContainer2 and rethrows any
        ' transport error or SOAP fault from it, so errors show up only when this method is
        ' called.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking call: index 0 holds the return value, which may be
        ' Nothing.
        Return CType(results(0),SoftwareJobContainerProperties2)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainer2Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2)
        ' Forwards with Nothing as userState, so handlers of GetSoftwareJobContainer2Completed see
        ' Nothing in UserState for calls started this way.
        Me.GetSoftwareJobContainer2Async(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainer2Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in this field, so later calls
        ' hand InvokeAsync the same delegate instead of building a new one.
        If (Me.GetSoftwareJobContainer2OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainer2OperationCompleted = AddressOf Me.OnGetSoftwareJobContainer2OperationCompleted
        End If
        ' InvokeAsync returns at once; when the reply arrives the cached delegate runs on the
        ' synchronization context captured when this call was made, and userState travels back
        ' unchanged in the completion arguments.
        Me.InvokeAsync("GetSoftwareJobContainer2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2}, Me.GetSoftwareJobContainer2OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the framework's untyped completion callback into the typed
    ''' GetSoftwareJobContainer2Completed event.
    ''' </summary>
    Private Sub OnGetSoftwareJobContainer2OperationCompleted(ByVal arg As Object)
        ' GetSoftwareJobContainer2CompletedEvent is the backing field Visual Basic generates for
        ' the event; it is Nothing while no handler is attached, in which case the result is
        ' dropped without building event arguments.
        If (Not (Me.GetSoftwareJobContainer2CompletedEvent) Is Nothing) Then
            ' The cast gives access to Results, Error, Cancelled and UserState, which the typed
            ' arguments need.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error and Cancelled are passed through as received, so a handler should
            ' look at Error and Cancelled before reading the result.
            RaiseEvent GetSoftwareJobContainer2Completed(Me, New GetSoftwareJobContainer2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="OpenSoftwareJobContainerListResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwareJobContainerList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), <System.Xml.Serialization.XmlIgnoreAttribute(),  _
                System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' Only the three input values are sent; the four ByRef parameters are outputs overwritten
        ' from the response, so anything the caller stores in them beforehand is ignored.
        Dim results() As Object = Me.Invoke("OpenSoftwareJobContainerList2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2})
        ' results holds the response values in parameter order: handle, its Specified flag, total,
        ' its Specified flag. A nil handle converts to a Nullable(Of Long) with no value.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        ' The Specified flags carry XmlIgnore, so they are not elements of their own; the
        ' serializer sets each to record whether its partner element appeared. Example: a reply
        ' carrying a handle of 42 gives OpenListHandle = 42 and OpenListHandleSpecified = True.
        OpenListHandleSpecified = CType(results(1),Boolean)
        ' Converted like the handle: a nil total gives a Nullable with no value, so check HasValue
        ' before using it to size a fetch loop.
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        ' Together with the flag above, this tells a caller whether the count was actually sent or
        ' only defaulted.
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwareJobContainerList2(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same three inputs; the handle and total become available only later through
        ' EndOpenSoftwareJobContainerList2.
        Return Me.BeginInvoke("OpenSoftwareJobContainerList2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwareJobContainerList2(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' EndInvoke returns the same four-element results array as the blocking call and rethrows
        ' any error from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' This unpacking mirrors the blocking OpenSoftwareJobContainerList2 step for step, so a
        ' change to the response shape must be made in both places.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwareJobContainerList2Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2)
        ' Forwards with Nothing as userState.
        Me.OpenSoftwareJobContainerList2Async(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwareJobContainerList2Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, ByVal userState As Object)
        ' Lazily creates and caches the completion delegate, as the other Async methods do.
        If (Me.OpenSoftwareJobContainerList2OperationCompleted Is Nothing) Then
            Me.OpenSoftwareJobContainerList2OperationCompleted = AddressOf Me.OnOpenSoftwareJobContainerList2OperationCompleted
        End If
        ' No outputs come back here; the handle and total reach the caller only through
        ' OpenSoftwareJobContainerList2Completed.
        Me.InvokeAsync("OpenSoftwareJobContainerList2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2}, Me.OpenSoftwareJobContainerList2OperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwareJobContainerList2OperationCompleted(ByVal arg As Object)
        ' Skipped entirely when no handler is attached.
        If (Not (Me.OpenSoftwareJobContainerList2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array goes into the event arguments, so the handle, total and both
            ' Specified flags keep indexes 0 to 3.
            RaiseEvent OpenSoftwareJobContainerList2Completed(Me, New OpenSoftwareJobContainerList2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwareJobContainersResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainers2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerProperties2", IsNullable:=false),  _
        System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobContainerProperties2", IsNullable:=true)> SoftwareJobContainerProperties2()
        ' listHandle is a plain Long, so a caller holding the Nullable(Of Long) from an Open call
        ' must take its value first, and converting one that has no value throws
        ' InvalidOperationException. noOfSoftwareJobContainers is sent as given; this method does
        ' no paging arithmetic of its own.
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainers2", New Object() {sessionId, listHandle, noOfSoftwareJobContainers})
        ' The reply is an array wrapper whose items may not be nil but whose wrapper may be; a nil
        ' wrapper comes back as Nothing rather than an empty array, so loops over the result need
        ' a Nothing check.
        Return CType(results(0),SoftwareJobContainerProperties2())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobContainers2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the batch fetch; the handle and batch size are fixed when the request
        ' starts.
        Return Me.BeginInvoke("GetSoftwareJobContainers2", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobContainers2(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties2()
        ' Rethrows any error from the fetch, including one the server reports for the handle.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' As in the blocking form, the array may be Nothing.
        Return CType(results(0),SoftwareJobContainerProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainers2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long)
        ' Forwards with Nothing as userState.
        Me.GetSoftwareJobContainers2Async(sessionId, listHandle, noOfSoftwareJobContainers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainers2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal userState As Object)
        ' Same lazy delegate caching as the other Async methods.
        If (Me.GetSoftwareJobContainers2OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainers2OperationCompleted = AddressOf Me.OnGetSoftwareJobContainers2OperationCompleted
        End If
        ' The fetched array reaches the caller only through GetSoftwareJobContainers2Completed.
        Me.InvokeAsync("GetSoftwareJobContainers2", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, Me.GetSoftwareJobContainers2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwareJobContainers2OperationCompleted(ByVal arg As Object)
        ' No handler attached means the fetched batch is discarded.
        If (Not (Me.GetSoftwareJobContainers2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array is wrapped as received; the event arguments decide how the batch
            ' is exposed.
            RaiseEvent GetSoftwareJobContainers2Completed(Me, New GetSoftwareJobContainers2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CloseSoftwareJobContainerListResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwareJobContainerList2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' The response carries no values, so success is simply that Invoke returns without
        ' throwing.
        Me.Invoke("CloseSoftwareJobContainerList2", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseSoftwareJobContainerList2(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of closing; the handle is sent when the request starts.
        Return Me.BeginInvoke("CloseSoftwareJobContainerList2", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseSoftwareJobContainerList2(ByVal asyncResult As System.IAsyncResult)
        ' Still needed with nothing to return: EndInvoke completes the call and rethrows any error
        ' raised while closing.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwareJobContainerList2Async(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with Nothing as userState.
        Me.CloseSoftwareJobContainerList2Async(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwareJobContainerList2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Same lazy delegate caching as the other Async methods.
        If (Me.CloseSoftwareJobContainerList2OperationCompleted Is Nothing) Then
            Me.CloseSoftwareJobContainerList2OperationCompleted = AddressOf Me.OnCloseSoftwareJobContainerList2OperationCompleted
        End If
        ' Completion is reported only through CloseSoftwareJobContainerList2Completed.
        Me.InvokeAsync("CloseSoftwareJobContainerList2", New Object() {sessionId, listHandle}, Me.CloseSoftwareJobContainerList2OperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwareJobContainerList2OperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached, which also means a failed close goes unnoticed by
        ' the caller.
        If (Not (Me.CloseSoftwareJobContainerList2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Close has no results, so the plain AsyncCompletedEventArgs carrying Error, Cancelled
            ' and UserState is enough.
            RaiseEvent CloseSoftwareJobContainerList2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="OpenSoftwareJobContainerListRecursiveResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenSoftwareJobContainerListRecursive2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef OpenListHandle As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlIgnoreAttribute()> ByRef OpenListHandleSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true),  _
                System.Xml.Serialization.XmlIgnoreAttribute()> ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' Same request and response shape as OpenSoftwareJobContainerList2 under a different
        ' operation name; the Specified parameters list their attributes in the other order, which
        ' does not change the XML.
        Dim results() As Object = Me.Invoke("OpenSoftwareJobContainerListRecursive2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2})
        ' Index order matches the plain Open call: handle, flag, total, flag.
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        ' The flags here have the same meaning as in the plain Open call.
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Function BeginOpenSoftwareJobContainerListRecursive2(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same three inputs as the blocking recursive Open.
        Return Me.BeginInvoke("OpenSoftwareJobContainerListRecursive2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndOpenSoftwareJobContainerListRecursive2(ByVal asyncResult As System.IAsyncResult, ByRef OpenListHandle As System.Nullable(Of Long), ByRef OpenListHandleSpecified As Boolean, ByRef totalNoOfSoftwareJobContainers As System.Nullable(Of Long), ByRef totalNoOfSoftwareJobContainersSpecified As Boolean)
        ' Unpacking mirrors the blocking recursive Open, so both must change together.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        OpenListHandle = CType(results(0),System.Nullable(Of Long))
        OpenListHandleSpecified = CType(results(1),Boolean)
        totalNoOfSoftwareJobContainers = CType(results(2),System.Nullable(Of Long))
        totalNoOfSoftwareJobContainersSpecified = CType(results(3),Boolean)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwareJobContainerListRecursive2Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2)
        ' Forwards with Nothing as userState.
        Me.OpenSoftwareJobContainerListRecursive2Async(sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OpenSoftwareJobContainerListRecursive2Async(ByVal sessionId As String, ByVal softwareJobContainerId As String, ByVal softwareJobContainerPropertiesRequired2 As SoftwareJobContainerPropertiesRequired2, ByVal userState As Object)
        ' Same lazy delegate caching as the other Async methods.
        If (Me.OpenSoftwareJobContainerListRecursive2OperationCompleted Is Nothing) Then
            Me.OpenSoftwareJobContainerListRecursive2OperationCompleted = AddressOf Me.OnOpenSoftwareJobContainerListRecursive2OperationCompleted
        End If
        ' Handle and total reach the caller only through
        ' OpenSoftwareJobContainerListRecursive2Completed.
        Me.InvokeAsync("OpenSoftwareJobContainerListRecursive2", New Object() {sessionId, softwareJobContainerId, softwareJobContainerPropertiesRequired2}, Me.OpenSoftwareJobContainerListRecursive2OperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenSoftwareJobContainerListRecursive2OperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached.
        If (Not (Me.OpenSoftwareJobContainerListRecursive2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four-element Results array is handed over intact.
            RaiseEvent OpenSoftwareJobContainerListRecursive2Completed(Me, New OpenSoftwareJobContainerListRecursive2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="GetSoftwareJobContainersRecursiveResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSoftwareJobContainersRecursive2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long) As <System.Xml.Serialization.XmlArrayAttribute("arrayOfSoftwareJobContainerProperties2", IsNullable:=true),  _
        System.Xml.Serialization.XmlArrayItemAttribute("softwareJobContainerProperties2", IsNullable:=false)> SoftwareJobContainerProperties2()
        ' Mirrors GetSoftwareJobContainers2 with the same Long handle and batch size; the XmlArray
        ' and XmlArrayItem attributes are listed in the other order, which does not change the
        ' XML.
        Dim results() As Object = Me.Invoke("GetSoftwareJobContainersRecursive2", New Object() {sessionId, listHandle, noOfSoftwareJobContainers})
        ' A nil wrapper comes back as Nothing, not an empty array.
        Return CType(results(0),SoftwareJobContainerProperties2())
    End Function
    
    '''<remarks/>
    Public Function BeginGetSoftwareJobContainersRecursive2(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the recursive batch fetch.
        Return Me.BeginInvoke("GetSoftwareJobContainersRecursive2", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSoftwareJobContainersRecursive2(ByVal asyncResult As System.IAsyncResult) As SoftwareJobContainerProperties2()
        ' Rethrows any error from the recursive fetch.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The array may be Nothing, as in the blocking form.
        Return CType(results(0),SoftwareJobContainerProperties2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainersRecursive2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long)
        ' Forwards with Nothing as userState.
        Me.GetSoftwareJobContainersRecursive2Async(sessionId, listHandle, noOfSoftwareJobContainers, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSoftwareJobContainersRecursive2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal noOfSoftwareJobContainers As Long, ByVal userState As Object)
        ' Same lazy delegate caching as the other Async methods.
        If (Me.GetSoftwareJobContainersRecursive2OperationCompleted Is Nothing) Then
            Me.GetSoftwareJobContainersRecursive2OperationCompleted = AddressOf Me.OnGetSoftwareJobContainersRecursive2OperationCompleted
        End If
        ' The batch reaches the caller only through GetSoftwareJobContainersRecursive2Completed.
        Me.InvokeAsync("GetSoftwareJobContainersRecursive2", New Object() {sessionId, listHandle, noOfSoftwareJobContainers}, Me.GetSoftwareJobContainersRecursive2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSoftwareJobContainersRecursive2OperationCompleted(ByVal arg As Object)
        ' No handler attached means the batch is discarded.
        If (Not (Me.GetSoftwareJobContainersRecursive2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The results array is wrapped as received.
            RaiseEvent GetSoftwareJobContainersRecursive2Completed(Me, New GetSoftwareJobContainersRecursive2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="urn://www.ca.com/Unicenter/DSM/r11", ResponseElementName:="CloseSoftwareJobContainerListRecursiveResponse2", ResponseNamespace:="urn://www.ca.com/Unicenter/DSM/r11", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseSoftwareJobContainerListRecursive2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sessionId As String, ByVal listHandle As Long)
        ' No values are read back; success is that Invoke returns without throwing.
        Me.Invoke("CloseSoftwareJobContainerListRecursive2", New Object() {sessionId, listHandle})
    End Sub
    
    '''<remarks/>
    Public Function BeginCloseSoftwareJobContainerListRecursive2(ByVal sessionId As String, ByVal listHandle As Long, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of the recursive close.
        Return Me.BeginInvoke("CloseSoftwareJobContainerListRecursive2", New Object() {sessionId, listHandle}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Sub EndCloseSoftwareJobContainerListRecursive2(ByVal asyncResult As System.IAsyncResult)
        ' Completes the call and rethrows any error raised while closing.
        Me.EndInvoke(asyncResult)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwareJobContainerListRecursive2Async(ByVal sessionId As String, ByVal listHandle As Long)
        ' Forwards with Nothing as userState.
        Me.CloseSoftwareJobContainerListRecursive2Async(sessionId, listHandle, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CloseSoftwareJobContainerListRecursive2Async(ByVal sessionId As String, ByVal listHandle As Long, ByVal userState As Object)
        ' Same lazy delegate caching as the other Async methods.
        If (Me.CloseSoftwareJobContainerListRecursive2OperationCompleted Is Nothing) Then
            Me.CloseSoftwareJobContainerListRecursive2OperationCompleted = AddressOf Me.OnCloseSoftwareJobContainerListRecursive2OperationCompleted
        End If
        ' Completion is reported only through CloseSoftwareJobContainerListRecursive2Completed.
        Me.InvokeAsync("CloseSoftwareJobContainerListRecursive2", New Object() {sessionId, listHandle}, Me.CloseSoftwareJobContainerListRecursive2OperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseSoftwareJobContainerListRecursive2OperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached.
        If (Not (Me.CloseSoftwareJobContainerListRecursive2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results exist, so only Error, Cancelled and UserState are passed on.
            RaiseEvent CloseSoftwareJobContainerListRecursive2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
